Option Strict Off
Option Explicit On


Namespace moneyDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class eme_chi_edu_tbl4_8TableAdapter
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
            tableMapping.DataSetTable = "eme_chi_edu_tbl4_8"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [eme_chi_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [eme_chi_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_s"& _ 
                "tatus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_va"& _ 
                "l], [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_"& _ 
                "val], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], ["& _ 
                "preuni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [eme"& _ 
                "rgency_pat_no], [all_val], [upall_val]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @"& _ 
                "p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27,"& _ 
                " @p28, @p29, @p30);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno"& _ 
                ", sch_status_grade, childcare_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, "& _ 
                "ele_ent_age, ele_school_val, mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_"& _ 
                "age, high_school_val, preuni_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno,"& _ 
                " area_mno, univ_ent_age, univ_school_val, emergency_pat_no, all_val, upall_val FROM eme_chi_edu_tbl "& _ 
                "WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "child_edu_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "child_edu_fs_no"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sch_status_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "sch_status_grade"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Int).SourceColumn = "childcare_year"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "kind_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "kind_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "kind_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "ele_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "ele_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "ele_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "mid_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "mid_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "mid_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "high_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "high_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "high_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "preuni_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "preuni_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "preuni_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "collenge_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "study_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "area_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "univ_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "univ_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [eme_chi_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_ed"& _ 
                "u_fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_scho"& _ 
                "ol_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age"& _ 
                "] = @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] ="& _ 
                " @p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno"& _ 
                "] = @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = "& _ 
                "@p24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [emergency_pat_no] = @p28,"& _ 
                " [all_val] = @p29, [upall_val] = @p30 WHERE (([id] = @p31))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "child_edu_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "child_edu_fs_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sch_status_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "sch_status_grade"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Int).SourceColumn = "childcare_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "kind_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "kind_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "kind_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "ele_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "ele_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "ele_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "mid_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "mid_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "mid_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "high_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "high_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "high_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "preuni_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "preuni_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "preuni_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "collenge_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "study_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "area_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "univ_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "univ_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, "& _ 
                "childcare_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_sch"& _ 
                "ool_val, mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val"& _ 
                ", preuni_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_"& _ 
                "age, univ_school_val, emergency_pat_no, all_val, upall_val, (SELECT age FROM fam_stru_tbl WHERE (fam"& _ 
                "_stru_tbl.family_no = eme_chi_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = eme_chi_edu_tbl.fam"& _ 
                "i_pat_no) AND (fam_stru_tbl.fam_name = eme_chi_edu_tbl.child_edu_fs_no)) AS age FROM eme_chi_edu_tbl"& _ 
                " WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no) AND (emergency_pat_no = 4) AND (chi"& _ 
                "ld_edu_no = 8)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "INSERT INTO eme_chi_edu_tbl (family_no, fami_pat_no, emergency_pat_no, child_edu_no) SELECT @Origina"& _ 
                "l_family_no, @Original_fami_pat_no, 4, 8 WHERE NOT EXISTS (SELECT id FROM eme_chi_edu_tbl WHERE (fam"& _ 
                "ily_no = @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no) AND (emergency_pat_no = 4) A"& _ 
                "ND (child_edu_no = 8));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE eme_chi_edu_tbl SET sch_status_mno = @sch_status_mno, sch_status_grade = @sch_status_grade, c"& _ 
                "hild_edu_fs_no = @child_edu_fs_no WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Origin"& _ 
                "al_fami_pat_no) AND (emergency_pat_no = 4) AND (child_edu_no = 8)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@sch_status_mno", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@sch_status_grade", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@child_edu_fs_no", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.eme_chi_edu_tbl4_8DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.eme_chi_edu_tbl4_8DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.eme_chi_edu_tbl4_8DataTable = New moneyDataSet.eme_chi_edu_tbl4_8DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function sch_status_up(ByVal sch_status_mno As String, ByVal sch_status_grade As Integer, ByVal child_edu_fs_no As String, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (sch_status_mno Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(sch_status_mno,String)
            End If
            command.Parameters(1).Value = CType(sch_status_grade,Integer)
            If (child_edu_fs_no Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(child_edu_fs_no,String)
            End If
            command.Parameters(3).Value = CType(Original_family_no,Integer)
            command.Parameters(4).Value = CType(Original_fami_pat_no,Integer)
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
    Partial Public Class eme_chi_edu_tbl_upvalTableAdapter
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
            tableMapping.DataSetTable = "eme_chi_edu_tbl_upval"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [eme_chi_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [eme_chi_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_s"& _ 
                "tatus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_va"& _ 
                "l], [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_"& _ 
                "val], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], ["& _ 
                "preuni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [ele"& _ 
                "1_val], [ele2_val], [ele3_val], [ele4_val], [ele5_val], [ele6_val], [mid1_val], [mid2_val], [mid3_va"& _ 
                "l], [high1_val], [high2_val], [high3_val], [uni1_val], [uni2_val], [uni3_val], [uni4_val], [uni5_val"& _ 
                "], [uni6_val], [kind1_val], [kind2_val], [kind3_val], [preuni1_val], [preuni2_val], [preuni3_val], ["& _ 
                "preuni4_val], [preuni5_val], [preuni6_val], [kind4_val], [kind5_val], [kind6_val], [all_val], [upall"& _ 
                "_val], [kind1_upval], [kind2_upval], [kind3_upval], [kind4_upval], [kind5_upval], [kind6_upval], [el"& _ 
                "e1_upval], [ele2_upval], [ele3_upval], [ele4_upval], [ele5_upval], [ele6_upval], [mid1_upval], [mid2"& _ 
                "_upval], [mid3_upval], [high1_upval], [high2_upval], [high3_upval], [preuni1_upval], [preuni2_upval]"& _ 
                ", [preuni3_upval], [preuni4_upval], [preuni5_upval], [preuni6_upval], [uni1_upval], [uni2_upval], [u"& _ 
                "ni3_upval], [uni4_upval], [uni5_upval], [uni6_upval], [emergency_pat_no]) VALUES (@p1, @p2, @p3, @p4"& _ 
                ", @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @"& _ 
                "p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36, @p37, @p38,"& _ 
                " @p39, @p40, @p41, @p42, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p5"& _ 
                "5, @p56, @p57, @p58, @p59, @p60, @p61, @p62, @p63, @p64, @p65, @p66, @p67, @p68, @p69, @p70, @p71, @"& _ 
                "p72, @p73, @p74, @p75, @p76, @p77, @p78, @p79, @p80, @p81, @p82, @p83, @p84, @p85, @p86, @p87, @p88,"& _ 
                " @p89, @p90);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_"& _ 
                "status_grade, childcare_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_en"& _ 
                "t_age, ele_school_val, mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, h"& _ 
                "igh_school_val, preuni_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_"& _ 
                "mno, univ_ent_age, univ_school_val, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, mid1"& _ 
                "_val, mid2_val, mid3_val, high1_val, high2_val, high3_val, uni1_val, uni2_val, uni3_val, uni4_val, u"& _ 
                "ni5_val, uni6_val, kind1_val, kind2_val, kind3_val, preuni1_val, preuni2_val, preuni3_val, preuni4_v"& _ 
                "al, preuni5_val, preuni6_val, kind4_val, kind5_val, kind6_val, all_val, upall_val, kind1_upval, kind"& _ 
                "2_upval, kind3_upval, kind4_upval, kind5_upval, kind6_upval, ele1_upval, ele2_upval, ele3_upval, ele"& _ 
                "4_upval, ele5_upval, ele6_upval, mid1_upval, mid2_upval, mid3_upval, high1_upval, high2_upval, high3"& _ 
                "_upval, preuni1_upval, preuni2_upval, preuni3_upval, preuni4_upval, preuni5_upval, preuni6_upval, un"& _ 
                "i1_upval, uni2_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval, emergency_pat_no FROM eme_chi_"& _ 
                "edu_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "child_edu_no"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "child_edu_fs_no"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sch_status_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "sch_status_grade"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Int).SourceColumn = "childcare_year"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "kind_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "kind_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "kind_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "ele_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "ele_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "ele_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "mid_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "mid_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "mid_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "high_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "high_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "high_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "preuni_school_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "preuni_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "preuni_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "collenge_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "study_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "area_mno"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "univ_ent_age"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "univ_school_val"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele3_val"
            Me._adapter.InsertCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele4_val"
            Me._adapter.InsertCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele5_val"
            Me._adapter.InsertCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele6_val"
            Me._adapter.InsertCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid3_val"
            Me._adapter.InsertCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high3_val"
            Me._adapter.InsertCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni3_val"
            Me._adapter.InsertCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni4_val"
            Me._adapter.InsertCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni5_val"
            Me._adapter.InsertCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni6_val"
            Me._adapter.InsertCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind3_val"
            Me._adapter.InsertCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni1_val"
            Me._adapter.InsertCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni2_val"
            Me._adapter.InsertCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni3_val"
            Me._adapter.InsertCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni4_val"
            Me._adapter.InsertCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni5_val"
            Me._adapter.InsertCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni6_val"
            Me._adapter.InsertCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind4_val"
            Me._adapter.InsertCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind5_val"
            Me._adapter.InsertCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind6_val"
            Me._adapter.InsertCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Decimal).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Decimal).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind1_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind2_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind3_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind4_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p64", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind5_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p65", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind6_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p66", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele1_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p67", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele2_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p68", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele3_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p69", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele4_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p70", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele5_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p71", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele6_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p72", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid1_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p73", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid2_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p74", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid3_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p75", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high1_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p76", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high2_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p77", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high3_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p78", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni1_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p79", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni2_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p80", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni3_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p81", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni4_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p82", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni5_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p83", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni6_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p84", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni1_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p85", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni2_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p86", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni3_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p87", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni4_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p88", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni5_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p89", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni6_upval"
            Me._adapter.InsertCommand.Parameters.Add("@p90", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [eme_chi_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_ed"& _ 
                "u_fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_scho"& _ 
                "ol_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age"& _ 
                "] = @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] ="& _ 
                " @p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno"& _ 
                "] = @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = "& _ 
                "@p24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [ele1_val] = @p28, [ele2_v"& _ 
                "al] = @p29, [ele3_val] = @p30, [ele4_val] = @p31, [ele5_val] = @p32, [ele6_val] = @p33, [mid1_val] ="& _ 
                " @p34, [mid2_val] = @p35, [mid3_val] = @p36, [high1_val] = @p37, [high2_val] = @p38, [high3_val] = @"& _ 
                "p39, [uni1_val] = @p40, [uni2_val] = @p41, [uni3_val] = @p42, [uni4_val] = @p43, [uni5_val] = @p44, "& _ 
                "[uni6_val] = @p45, [kind1_val] = @p46, [kind2_val] = @p47, [kind3_val] = @p48, [preuni1_val] = @p49,"& _ 
                " [preuni2_val] = @p50, [preuni3_val] = @p51, [preuni4_val] = @p52, [preuni5_val] = @p53, [preuni6_va"& _ 
                "l] = @p54, [kind4_val] = @p55, [kind5_val] = @p56, [kind6_val] = @p57, [all_val] = @p58, [upall_val]"& _ 
                " = @p59, [kind1_upval] = @p60, [kind2_upval] = @p61, [kind3_upval] = @p62, [kind4_upval] = @p63, [ki"& _ 
                "nd5_upval] = @p64, [kind6_upval] = @p65, [ele1_upval] = @p66, [ele2_upval] = @p67, [ele3_upval] = @p"& _ 
                "68, [ele4_upval] = @p69, [ele5_upval] = @p70, [ele6_upval] = @p71, [mid1_upval] = @p72, [mid2_upval]"& _ 
                " = @p73, [mid3_upval] = @p74, [high1_upval] = @p75, [high2_upval] = @p76, [high3_upval] = @p77, [pre"& _ 
                "uni1_upval] = @p78, [preuni2_upval] = @p79, [preuni3_upval] = @p80, [preuni4_upval] = @p81, [preuni5"& _ 
                "_upval] = @p82, [preuni6_upval] = @p83, [uni1_upval] = @p84, [uni2_upval] = @p85, [uni3_upval] = @p8"& _ 
                "6, [uni4_upval] = @p87, [uni5_upval] = @p88, [uni6_upval] = @p89, [emergency_pat_no] = @p90 WHERE (("& _ 
                "[id] = @p91))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.Int).SourceColumn = "child_edu_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "child_edu_fs_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "sch_status_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.Int).SourceColumn = "sch_status_grade"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.Int).SourceColumn = "childcare_year"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "kind_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "kind_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.Int).SourceColumn = "kind_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "ele_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "ele_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "ele_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "mid_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Int).SourceColumn = "mid_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Int).SourceColumn = "mid_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "high_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "high_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "high_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "preuni_school_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "preuni_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "preuni_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "collenge_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "study_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "area_mno"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "univ_ent_age"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "univ_school_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele3_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele4_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele5_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele6_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid3_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high3_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni3_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni4_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni5_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni6_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind3_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni1_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni2_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni3_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni4_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni5_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni6_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind4_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind5_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind6_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Decimal).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Decimal).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind1_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind2_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind3_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind4_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p64", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind5_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p65", Global.System.Data.SqlDbType.Decimal).SourceColumn = "kind6_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p66", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele1_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p67", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele2_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p68", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele3_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p69", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele4_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p70", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele5_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p71", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ele6_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p72", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid1_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p73", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid2_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p74", Global.System.Data.SqlDbType.Decimal).SourceColumn = "mid3_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p75", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high1_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p76", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high2_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p77", Global.System.Data.SqlDbType.Decimal).SourceColumn = "high3_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p78", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni1_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p79", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni2_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p80", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni3_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p81", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni4_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p82", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni5_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p83", Global.System.Data.SqlDbType.Decimal).SourceColumn = "preuni6_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p84", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni1_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p85", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni2_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p86", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni3_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p87", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni4_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p88", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni5_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p89", Global.System.Data.SqlDbType.Decimal).SourceColumn = "uni6_upval"
            Me._adapter.UpdateCommand.Parameters.Add("@p90", Global.System.Data.SqlDbType.Int).SourceColumn = "emergency_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p91", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, "& _ 
                "childcare_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_sch"& _ 
                "ool_val, mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val"& _ 
                ", preuni_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_"& _ 
                "age, univ_school_val, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, mid1_val, mid2_val"& _ 
                ", mid3_val, high1_val, high2_val, high3_val, uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_"& _ 
                "val, kind1_val, kind2_val, kind3_val, preuni1_val, preuni2_val, preuni3_val, preuni4_val, preuni5_va"& _ 
                "l, preuni6_val, kind4_val, kind5_val, kind6_val, all_val, upall_val, kind1_upval, kind2_upval, kind3"& _ 
                "_upval, kind4_upval, kind5_upval, kind6_upval, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_"& _ 
                "upval, ele6_upval, mid1_upval, mid2_upval, mid3_upval, high1_upval, high2_upval, high3_upval, preuni"& _ 
                "1_upval, preuni2_upval, preuni3_upval, preuni4_upval, preuni5_upval, preuni6_upval, uni1_upval, uni2"& _ 
                "_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval, emergency_pat_no, (SELECT age FROM fam_stru_"& _ 
                "tbl WHERE (fam_stru_tbl.family_no = eme_chi_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = eme_c"& _ 
                "hi_edu_tbl.fami_pat_no) AND (fam_stru_tbl.fam_name = eme_chi_edu_tbl.child_edu_fs_no)) AS age FROM e"& _ 
                "me_chi_edu_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
