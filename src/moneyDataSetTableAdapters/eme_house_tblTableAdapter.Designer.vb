Option Strict Off
Option Explicit On


Namespace moneyDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class eme_house_tblTableAdapter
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
            tableMapping.DataSetTable = "eme_house_tbl"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [eme_house_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [eme_house_tbl] ([family_no], [fami_pat_no], [emergency_pat_no], [house_no], [hc_type_mn"& _ 
                "o], [real_estate_no], [hh_item_mno], [sche_year], [sche_loc], [build_type_mno1], [build_type_mno2], "& _ 
                "[sche_val], [down_payment], [house_rep_mno], [pay_year], [who_aid], [aid_val], [mortgage_rem_rate], "& _ 
                "[rent_change_mno], [rent], [housing_costs], [property_tax], [parking_fees], [common_expenses], [insu"& _ 
                "rance], [interest_rate], [all_expenses], [all_val], [house_all_val], [house_val]) VALUES (@p1, @p2, "& _ 
                "@p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20,"& _ 
                " @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, eme"& _ 
                "rgency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_mno, sche_year, sche_loc, build_type_m"& _ 
                "no1, build_type_mno2, sche_val, down_payment, house_rep_mno, pay_year, who_aid, aid_val, mortgage_re"& _ 
                "m_rate, rent_change_mno, rent, housing_costs, property_tax, parking_fees, common_expenses, insurance"& _ 
                ", interest_rate, all_expenses, all_val, house_all_val, house_val FROM eme_house_tbl WHERE (id = last"& _ 
                "_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "house_no"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hc_type_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "real_estate_no"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hh_item_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_year"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sche_loc"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno1"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno2"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_val"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "down_payment"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "house_rep_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "pay_year"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "who_aid"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "aid_val"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "mortgage_rem_rate"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "rent_change_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "rent"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_costs"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "property_tax"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "parking_fees"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "common_expenses"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "insurance"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Decimal).SourceColumn = "interest_rate"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "all_expenses"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "house_all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "house_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [eme_house_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [emergency_pat_no] = @p3, [house_"& _ 
                "no] = @p4, [hc_type_mno] = @p5, [real_estate_no] = @p6, [hh_item_mno] = @p7, [sche_year] = @p8, [sch"& _ 
                "e_loc] = @p9, [build_type_mno1] = @p10, [build_type_mno2] = @p11, [sche_val] = @p12, [down_payment] "& _ 
                "= @p13, [house_rep_mno] = @p14, [pay_year] = @p15, [who_aid] = @p16, [aid_val] = @p17, [mortgage_rem"& _ 
                "_rate] = @p18, [rent_change_mno] = @p19, [rent] = @p20, [housing_costs] = @p21, [property_tax] = @p2"& _ 
                "2, [parking_fees] = @p23, [common_expenses] = @p24, [insurance] = @p25, [interest_rate] = @p26, [all"& _ 
                "_expenses] = @p27, [all_val] = @p28, [house_all_val] = @p29, [house_val] = @p30 WHERE (([id] = @p31)"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "house_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hc_type_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "real_estate_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hh_item_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sche_loc"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno1"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno2"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "down_payment"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "house_rep_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "pay_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "who_aid"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "aid_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "mortgage_rem_rate"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "rent_change_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "rent"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_costs"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "property_tax"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "parking_fees"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "common_expenses"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "insurance"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Decimal).SourceColumn = "interest_rate"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "all_expenses"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "house_all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "house_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_"& _ 
                "mno, sche_year, sche_loc, build_type_mno1, build_type_mno2, sche_val, down_payment, house_rep_mno, p"& _ 
                "ay_year, who_aid, aid_val, mortgage_rem_rate, rent_change_mno, rent, housing_costs, property_tax, pa"& _ 
                "rking_fees, common_expenses, insurance, interest_rate, all_expenses, all_val, house_all_val, house_v"& _ 
                "al FROM eme_house_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency"& _ 
                "_pat_no = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_"& _ 
                "mno, sche_year, sche_loc, build_type_mno1, build_type_mno2, sche_val, down_payment, house_rep_mno, p"& _ 
                "ay_year, who_aid, aid_val, mortgage_rem_rate, rent_change_mno, rent, housing_costs, property_tax, pa"& _ 
                "rking_fees, common_expenses, insurance, interest_rate, all_expenses, all_val, house_all_val, house_v"& _ 
                "al FROM eme_house_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency"& _ 
                "_pat_no = @emergency_pat_no)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@emergency_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE eme_house_tbl SET all_expenses = @all_expenses WHERE (family_no = @Original_family_no) AND (f"& _ 
                "ami_pat_no = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergency_pat_no = 1)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@all_expenses", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE eme_house_tbl SET all_val = @all_val WHERE (family_no = @Original_family_no) AND (fami_pat_no"& _ 
                " = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergency_pat_no = 1)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@all_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE eme_house_tbl SET rent = @rent, housing_costs = @housing_costs WHERE (family_no = @Original_f"& _ 
                "amily_no) AND (fami_pat_no = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergen"& _ 
                "cy_pat_no = 1)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add("@rent", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@housing_costs", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_"& _ 
                "mno, sche_year, sche_loc, build_type_mno1, build_type_mno2, sche_val, down_payment, house_rep_mno, p"& _ 
                "ay_year, who_aid, aid_val, mortgage_rem_rate, rent_change_mno, rent, housing_costs, property_tax, pa"& _ 
                "rking_fees, common_expenses, insurance, interest_rate, all_expenses, all_val, house_all_val, house_v"& _ 
                "al FROM eme_house_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency"& _ 
                "_pat_no = @emergency_pat_no) ORDER BY house_no LIMIT 3"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@emergency_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.eme_house_tblDataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.eme_house_tblDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.eme_house_tblDataTable = New moneyDataSet.eme_house_tblDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetDataBy11(ByVal family_no As Integer, ByVal fami_pat_no As Integer, ByVal emergency_pat_no As Integer) As moneyDataSet.eme_house_tblDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(emergency_pat_no,Integer)
            Dim dataTable As moneyDataSet.eme_house_tblDataTable = New moneyDataSet.eme_house_tblDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function all_expenses_up(ByVal all_expenses As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(all_expenses,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function all_val_up(ByVal all_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(all_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function eme_house_val_up(ByVal rent As Integer, ByVal housing_costs As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(rent,Integer)
            command.Parameters(1).Value = CType(housing_costs,Integer)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(4).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function top3_sel(ByVal family_no As Integer, ByVal fami_pat_no As Integer, ByVal emergency_pat_no As Integer) As moneyDataSet.eme_house_tblDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(emergency_pat_no,Integer)
            Dim dataTable As moneyDataSet.eme_house_tblDataTable = New moneyDataSet.eme_house_tblDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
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
    Partial Public Class eme_house_tbl1TableAdapter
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
            tableMapping.DataSetTable = "eme_house_tbl1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [eme_house_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [eme_house_tbl] ([family_no], [fami_pat_no], [emergency_pat_no], [house_no], [hc_type_mn"& _ 
                "o], [real_estate_no], [hh_item_mno], [sche_year], [sche_loc], [build_type_mno1], [build_type_mno2], "& _ 
                "[sche_val], [down_payment], [house_rep_mno], [pay_year], [who_aid], [aid_val], [mortgage_rem_rate], "& _ 
                "[rent_change_mno], [rent], [housing_costs], [property_tax], [parking_fees], [common_expenses], [insu"& _ 
                "rance], [interest_rate], [all_expenses], [all_val], [house_all_val], [house_val]) VALUES (@p1, @p2, "& _ 
                "@p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20,"& _ 
                " @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, eme"& _ 
                "rgency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_mno, sche_year, sche_loc, build_type_m"& _ 
                "no1, build_type_mno2, sche_val, down_payment, house_rep_mno, pay_year, who_aid, aid_val, mortgage_re"& _ 
                "m_rate, rent_change_mno, rent, housing_costs, property_tax, parking_fees, common_expenses, insurance"& _ 
                ", interest_rate, all_expenses, all_val, house_all_val, house_val FROM eme_house_tbl WHERE (id = last"& _ 
                "_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "house_no"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hc_type_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "real_estate_no"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hh_item_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_year"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sche_loc"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno1"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno2"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_val"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "down_payment"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "house_rep_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "pay_year"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "who_aid"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "aid_val"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "mortgage_rem_rate"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "rent_change_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "rent"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_costs"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "property_tax"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "parking_fees"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "common_expenses"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "insurance"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Decimal).SourceColumn = "interest_rate"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "all_expenses"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "house_all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "house_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [eme_house_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [emergency_pat_no] = @p3, [house_"& _ 
                "no] = @p4, [hc_type_mno] = @p5, [real_estate_no] = @p6, [hh_item_mno] = @p7, [sche_year] = @p8, [sch"& _ 
                "e_loc] = @p9, [build_type_mno1] = @p10, [build_type_mno2] = @p11, [sche_val] = @p12, [down_payment] "& _ 
                "= @p13, [house_rep_mno] = @p14, [pay_year] = @p15, [who_aid] = @p16, [aid_val] = @p17, [mortgage_rem"& _ 
                "_rate] = @p18, [rent_change_mno] = @p19, [rent] = @p20, [housing_costs] = @p21, [property_tax] = @p2"& _ 
                "2, [parking_fees] = @p23, [common_expenses] = @p24, [insurance] = @p25, [interest_rate] = @p26, [all"& _ 
                "_expenses] = @p27, [all_val] = @p28, [house_all_val] = @p29, [house_val] = @p30 WHERE (([id] = @p31)"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "house_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hc_type_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "real_estate_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hh_item_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sche_loc"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno1"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno2"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "down_payment"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "house_rep_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "pay_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "who_aid"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "aid_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "mortgage_rem_rate"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "rent_change_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "rent"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_costs"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "property_tax"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "parking_fees"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "common_expenses"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "insurance"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Decimal).SourceColumn = "interest_rate"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "all_expenses"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "house_all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "house_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_"& _ 
                "mno, sche_year, sche_loc, build_type_mno1, build_type_mno2, sche_val, down_payment, house_rep_mno, p"& _ 
                "ay_year, who_aid, aid_val, mortgage_rem_rate, rent_change_mno, rent, housing_costs, property_tax, pa"& _ 
                "rking_fees, common_expenses, insurance, interest_rate, all_expenses, all_val, house_all_val, house_v"& _ 
                "al FROM eme_house_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency"& _ 
                "_pat_no = 2)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE eme_house_tbl SET all_expenses = @all_expenses WHERE (family_no = @Original_family_no) AND (f"& _ 
                "ami_pat_no = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergency_pat_no = 2)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@all_expenses", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE eme_house_tbl SET all_val = @all_val WHERE (family_no = @Original_family_no) AND (fami_pat_no"& _ 
                " = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergency_pat_no = 2)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@all_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE eme_house_tbl SET rent = @rent, housing_costs = @housing_costs WHERE (family_no = @Original_f"& _ 
                "amily_no) AND (fami_pat_no = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergen"& _ 
                "cy_pat_no = 2)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@rent", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@housing_costs", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.eme_house_tbl1DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.eme_house_tbl1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.eme_house_tbl1DataTable = New moneyDataSet.eme_house_tbl1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function all_expenses_up(ByVal all_expenses As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(all_expenses,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function all_val_up(ByVal all_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(all_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function eme_house_val_up(ByVal rent As Integer, ByVal housing_costs As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(rent,Integer)
            command.Parameters(1).Value = CType(housing_costs,Integer)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(4).Value = CType(Original_house_no,Integer)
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
    Partial Public Class eme_house_tbl2TableAdapter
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
            tableMapping.DataSetTable = "eme_house_tbl2"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [eme_house_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [eme_house_tbl] ([family_no], [fami_pat_no], [emergency_pat_no], [house_no], [hc_type_mn"& _ 
                "o], [real_estate_no], [hh_item_mno], [sche_year], [sche_loc], [build_type_mno1], [build_type_mno2], "& _ 
                "[sche_val], [down_payment], [house_rep_mno], [pay_year], [who_aid], [aid_val], [mortgage_rem_rate], "& _ 
                "[rent_change_mno], [rent], [housing_costs], [property_tax], [parking_fees], [common_expenses], [insu"& _ 
                "rance], [interest_rate], [all_expenses], [all_val], [house_all_val], [house_val]) VALUES (@p1, @p2, "& _ 
                "@p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20,"& _ 
                " @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, eme"& _ 
                "rgency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_mno, sche_year, sche_loc, build_type_m"& _ 
                "no1, build_type_mno2, sche_val, down_payment, house_rep_mno, pay_year, who_aid, aid_val, mortgage_re"& _ 
                "m_rate, rent_change_mno, rent, housing_costs, property_tax, parking_fees, common_expenses, insurance"& _ 
                ", interest_rate, all_expenses, all_val, house_all_val, house_val FROM eme_house_tbl WHERE (id = last"& _ 
                "_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "house_no"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hc_type_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "real_estate_no"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hh_item_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_year"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sche_loc"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno1"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno2"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_val"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "down_payment"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "house_rep_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "pay_year"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "who_aid"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "aid_val"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "mortgage_rem_rate"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "rent_change_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "rent"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_costs"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "property_tax"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "parking_fees"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "common_expenses"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "insurance"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Decimal).SourceColumn = "interest_rate"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "all_expenses"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "house_all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "house_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [eme_house_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [emergency_pat_no] = @p3, [house_"& _ 
                "no] = @p4, [hc_type_mno] = @p5, [real_estate_no] = @p6, [hh_item_mno] = @p7, [sche_year] = @p8, [sch"& _ 
                "e_loc] = @p9, [build_type_mno1] = @p10, [build_type_mno2] = @p11, [sche_val] = @p12, [down_payment] "& _ 
                "= @p13, [house_rep_mno] = @p14, [pay_year] = @p15, [who_aid] = @p16, [aid_val] = @p17, [mortgage_rem"& _ 
                "_rate] = @p18, [rent_change_mno] = @p19, [rent] = @p20, [housing_costs] = @p21, [property_tax] = @p2"& _ 
                "2, [parking_fees] = @p23, [common_expenses] = @p24, [insurance] = @p25, [interest_rate] = @p26, [all"& _ 
                "_expenses] = @p27, [all_val] = @p28, [house_all_val] = @p29, [house_val] = @p30 WHERE (([id] = @p31)"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "house_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hc_type_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "real_estate_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hh_item_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sche_loc"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno1"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno2"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "down_payment"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "house_rep_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "pay_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "who_aid"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "aid_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "mortgage_rem_rate"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "rent_change_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "rent"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_costs"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "property_tax"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "parking_fees"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "common_expenses"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "insurance"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Decimal).SourceColumn = "interest_rate"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "all_expenses"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "house_all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "house_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_"& _ 
                "mno, sche_year, sche_loc, build_type_mno1, build_type_mno2, sche_val, down_payment, house_rep_mno, p"& _ 
                "ay_year, who_aid, aid_val, mortgage_rem_rate, rent_change_mno, rent, housing_costs, property_tax, pa"& _ 
                "rking_fees, common_expenses, insurance, interest_rate, all_expenses, all_val, house_all_val, house_v"& _ 
                "al FROM eme_house_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency"& _ 
                "_pat_no = 3)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE eme_house_tbl SET all_expenses = @all_expenses WHERE (family_no = @Original_family_no) AND (f"& _ 
                "ami_pat_no = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergency_pat_no = 3)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@all_expenses", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE eme_house_tbl SET all_val = @all_val WHERE (family_no = @Original_family_no) AND (fami_pat_no"& _ 
                " = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergency_pat_no = 3)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@all_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE eme_house_tbl SET rent = @rent, housing_costs = @housing_costs WHERE (family_no = @Original_f"& _ 
                "amily_no) AND (fami_pat_no = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergen"& _ 
                "cy_pat_no = 3)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@rent", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@housing_costs", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.eme_house_tbl2DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.eme_house_tbl2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.eme_house_tbl2DataTable = New moneyDataSet.eme_house_tbl2DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function all_expenses_up(ByVal all_expenses As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(all_expenses,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function all_val_up(ByVal all_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(all_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function eme_house_val_up(ByVal rent As Integer, ByVal housing_costs As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(rent,Integer)
            command.Parameters(1).Value = CType(housing_costs,Integer)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(4).Value = CType(Original_house_no,Integer)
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
    Partial Public Class eme_house_tbl3TableAdapter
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
            tableMapping.DataSetTable = "eme_house_tbl3"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [eme_house_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [eme_house_tbl] ([family_no], [fami_pat_no], [emergency_pat_no], [house_no], [hc_type_mn"& _ 
                "o], [real_estate_no], [hh_item_mno], [sche_year], [sche_loc], [build_type_mno1], [build_type_mno2], "& _ 
                "[sche_val], [down_payment], [house_rep_mno], [pay_year], [who_aid], [aid_val], [mortgage_rem_rate], "& _ 
                "[rent_change_mno], [rent], [housing_costs], [property_tax], [parking_fees], [common_expenses], [insu"& _ 
                "rance], [interest_rate], [all_expenses], [all_val], [house_all_val], [house_val]) VALUES (@p1, @p2, "& _ 
                "@p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20,"& _ 
                " @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, eme"& _ 
                "rgency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_mno, sche_year, sche_loc, build_type_m"& _ 
                "no1, build_type_mno2, sche_val, down_payment, house_rep_mno, pay_year, who_aid, aid_val, mortgage_re"& _ 
                "m_rate, rent_change_mno, rent, housing_costs, property_tax, parking_fees, common_expenses, insurance"& _ 
                ", interest_rate, all_expenses, all_val, house_all_val, house_val FROM eme_house_tbl WHERE (id = last"& _ 
                "_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "house_no"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hc_type_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "real_estate_no"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hh_item_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_year"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sche_loc"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno1"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno2"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_val"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "down_payment"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "house_rep_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "pay_year"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "who_aid"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "aid_val"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "mortgage_rem_rate"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "rent_change_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "rent"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_costs"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "property_tax"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "parking_fees"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "common_expenses"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "insurance"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Decimal).SourceColumn = "interest_rate"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "all_expenses"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "house_all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "house_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [eme_house_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [emergency_pat_no] = @p3, [house_"& _ 
                "no] = @p4, [hc_type_mno] = @p5, [real_estate_no] = @p6, [hh_item_mno] = @p7, [sche_year] = @p8, [sch"& _ 
                "e_loc] = @p9, [build_type_mno1] = @p10, [build_type_mno2] = @p11, [sche_val] = @p12, [down_payment] "& _ 
                "= @p13, [house_rep_mno] = @p14, [pay_year] = @p15, [who_aid] = @p16, [aid_val] = @p17, [mortgage_rem"& _ 
                "_rate] = @p18, [rent_change_mno] = @p19, [rent] = @p20, [housing_costs] = @p21, [property_tax] = @p2"& _ 
                "2, [parking_fees] = @p23, [common_expenses] = @p24, [insurance] = @p25, [interest_rate] = @p26, [all"& _ 
                "_expenses] = @p27, [all_val] = @p28, [house_all_val] = @p29, [house_val] = @p30 WHERE (([id] = @p31)"& _ 
                ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.Int).SourceColumn = "house_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hc_type_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "real_estate_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "hh_item_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sche_loc"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno1"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "build_type_mno2"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "sche_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "down_payment"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "house_rep_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "pay_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "who_aid"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "aid_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "mortgage_rem_rate"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "rent_change_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "rent"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_costs"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "property_tax"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "parking_fees"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "common_expenses"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "insurance"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Decimal).SourceColumn = "interest_rate"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "all_expenses"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "house_all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "house_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, emergency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_"& _ 
                "mno, sche_year, sche_loc, build_type_mno1, build_type_mno2, sche_val, down_payment, house_rep_mno, p"& _ 
                "ay_year, who_aid, aid_val, mortgage_rem_rate, rent_change_mno, rent, housing_costs, property_tax, pa"& _ 
                "rking_fees, common_expenses, insurance, interest_rate, all_expenses, all_val, house_all_val, house_v"& _ 
                "al FROM eme_house_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency"& _ 
                "_pat_no = 4)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE eme_house_tbl SET all_expenses = @all_expenses WHERE (family_no = @Original_family_no) AND (f"& _ 
                "ami_pat_no = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergency_pat_no = 4)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@all_expenses", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE eme_house_tbl SET all_val = @all_val WHERE (family_no = @Original_family_no) AND (fami_pat_no"& _ 
                " = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergency_pat_no = 4)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@all_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE eme_house_tbl SET rent = @rent, housing_costs = @housing_costs WHERE (family_no = @Original_f"& _ 
                "amily_no) AND (fami_pat_no = @Original_fami_pat_no) AND (house_no = @Original_house_no) AND (emergen"& _ 
                "cy_pat_no = 4)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@rent", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@housing_costs", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_house_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.eme_house_tbl3DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.eme_house_tbl3DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.eme_house_tbl3DataTable = New moneyDataSet.eme_house_tbl3DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function all_expenses_up(ByVal all_expenses As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(all_expenses,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function all_val_up(ByVal all_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(all_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function eme_house_val_up(ByVal rent As Integer, ByVal housing_costs As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_house_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(rent,Integer)
            command.Parameters(1).Value = CType(housing_costs,Integer)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(4).Value = CType(Original_house_no,Integer)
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
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
