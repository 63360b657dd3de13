Option Strict Off
Option Explicit On


Namespace moneyDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class child_edu_tblTableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [ele1_"& _ 
                "val], [ele2_val], [ele3_val], [ele4_val], [ele5_val], [ele6_val], [mid1_val], [mid2_val], [mid3_val]"& _ 
                ", [high1_val], [high2_val], [high3_val], [uni1_val], [uni2_val], [uni3_val], [uni4_val], [uni5_val],"& _ 
                " [uni6_val], [kind1_val], [kind2_val], [kind3_val], [preuni1_val], [preuni2_val], [preuni3_val], [pr"& _ 
                "euni4_val], [preuni5_val], [preuni6_val], [kind4_val], [kind5_val], [kind6_val], [all_val], [upall_v"& _ 
                "al], [kind1_upval], [kind2_upval], [kind3_upval], [kind4_upval], [kind5_upval], [kind6_upval], [ele1"& _ 
                "_upval], [ele2_upval], [ele3_upval], [ele4_upval], [ele5_upval], [ele6_upval], [mid1_upval], [mid2_u"& _ 
                "pval], [mid3_upval], [high1_upval], [high2_upval], [high3_upval], [preuni1_upval], [preuni2_upval], "& _ 
                "[preuni3_upval], [preuni4_upval], [preuni5_upval], [preuni6_upval], [uni1_upval], [uni2_upval], [uni"& _ 
                "3_upval], [uni4_upval], [uni5_upval], [uni6_upval]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, "& _ 
                "@p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25,"& _ 
                " @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p4"& _ 
                "2, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @"& _ 
                "p59, @p60, @p61, @p62, @p63, @p64, @p65, @p66, @p67, @p68, @p69, @p70, @p71, @p72, @p73, @p74, @p75,"& _ 
                " @p76, @p77, @p78, @p79, @p80, @p81, @p82, @p83, @p84, @p85, @p86, @p87, @p88, @p89);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, fam"& _ 
                "ily_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcare_year"& _ 
                ", kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val, mid_s"& _ 
                "chool_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni_schoo"& _ 
                "l_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, univ_scho"& _ 
                "ol_val, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, mid1_val, mid2_val, mid3_val, hi"& _ 
                "gh1_val, high2_val, high3_val, uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val, kind1_val"& _ 
                ", kind2_val, kind3_val, preuni1_val, preuni2_val, preuni3_val, preuni4_val, preuni5_val, preuni6_val"& _ 
                ", kind4_val, kind5_val, kind6_val, all_val, upall_val, kind1_upval, kind2_upval, kind3_upval, kind4_"& _ 
                "upval, kind5_upval, kind6_upval, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_up"& _ 
                "val, mid1_upval, mid2_upval, mid3_upval, high1_upval, high2_upval, high3_upval, preuni1_upval, preun"& _ 
                "i2_upval, preuni3_upval, preuni4_upval, preuni5_upval, preuni6_upval, uni1_upval, uni2_upval, uni3_u"& _ 
                "pval, uni4_upval, uni5_upval, uni6_upval FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [ele1_val] = @p28, [ele2_val"& _ 
                "] = @p29, [ele3_val] = @p30, [ele4_val] = @p31, [ele5_val] = @p32, [ele6_val] = @p33, [mid1_val] = @"& _ 
                "p34, [mid2_val] = @p35, [mid3_val] = @p36, [high1_val] = @p37, [high2_val] = @p38, [high3_val] = @p3"& _ 
                "9, [uni1_val] = @p40, [uni2_val] = @p41, [uni3_val] = @p42, [uni4_val] = @p43, [uni5_val] = @p44, [u"& _ 
                "ni6_val] = @p45, [kind1_val] = @p46, [kind2_val] = @p47, [kind3_val] = @p48, [preuni1_val] = @p49, ["& _ 
                "preuni2_val] = @p50, [preuni3_val] = @p51, [preuni4_val] = @p52, [preuni5_val] = @p53, [preuni6_val]"& _ 
                " = @p54, [kind4_val] = @p55, [kind5_val] = @p56, [kind6_val] = @p57, [all_val] = @p58, [upall_val] ="& _ 
                " @p59, [kind1_upval] = @p60, [kind2_upval] = @p61, [kind3_upval] = @p62, [kind4_upval] = @p63, [kind"& _ 
                "5_upval] = @p64, [kind6_upval] = @p65, [ele1_upval] = @p66, [ele2_upval] = @p67, [ele3_upval] = @p68"& _ 
                ", [ele4_upval] = @p69, [ele5_upval] = @p70, [ele6_upval] = @p71, [mid1_upval] = @p72, [mid2_upval] ="& _ 
                " @p73, [mid3_upval] = @p74, [high1_upval] = @p75, [high2_upval] = @p76, [high3_upval] = @p77, [preun"& _ 
                "i1_upval] = @p78, [preuni2_upval] = @p79, [preuni3_upval] = @p80, [preuni4_upval] = @p81, [preuni5_u"& _ 
                "pval] = @p82, [preuni6_upval] = @p83, [uni1_upval] = @p84, [uni2_upval] = @p85, [uni3_upval] = @p86,"& _ 
                " [uni4_upval] = @p87, [uni5_upval] = @p88, [uni6_upval] = @p89 WHERE (([id] = @p90))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p90", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(42) {}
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
                "_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval FROM child_edu_tbl WHERE (family_no = @family"& _ 
                "_no) AND (fami_pat_no = @fami_pat_no) AND (child_edu_no = @child_edu_no)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE child_edu_tbl SET all_val = @all_val WHERE (family_no = @Original_family_no) AND (fami_pat_no"& _ 
                " = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@all_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE child_edu_tbl SET ele1_upval = @ele1_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@ele1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE child_edu_tbl SET ele2_upval = @ele2_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@ele2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE child_edu_tbl SET ele3_upval = @ele3_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add("@ele3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(4).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE child_edu_tbl SET ele4_upval = @ele4_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add("@ele4_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(5).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE child_edu_tbl SET ele5_upval = @ele5_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add("@ele5_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(6).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(7) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "UPDATE child_edu_tbl SET ele6_upval = @ele6_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add("@ele6_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(7).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(7).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(7).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(8) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "UPDATE child_edu_tbl SET ele_school_val = @ele_school_val WHERE (family_no = @Original_family_no) AN"& _ 
                "D (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add("@ele_school_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(8).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(8).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(8).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(9) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "UPDATE child_edu_tbl SET ele1_val = @ele1_val, ele2_val = @ele2_val, ele3_val = @ele3_val, ele4_val "& _ 
                "= @ele4_val, ele5_val = @ele5_val, ele6_val = @ele6_val, ele1_upval = @ele1_upval, ele2_upval = @ele"& _ 
                "2_upval, ele3_upval = @ele3_upval, ele4_upval = @ele4_upval, ele5_upval = @ele5_upval, ele6_upval = "& _ 
                "@ele6_upval WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no) AND (c"& _ 
                "hild_edu_no = @Original_child_edu_no)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add("@ele1_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele2_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele3_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele4_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele5_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele6_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele4_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele5_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@ele6_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(9).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(9).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(10) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "UPDATE child_edu_tbl SET high1_upval = @high1_upval WHERE (family_no = @Original_family_no) AND (fam"& _ 
                "i_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add("@high1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(10).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(10).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(10).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(11) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "UPDATE child_edu_tbl SET high2_upval = @high2_upval WHERE (family_no = @Original_family_no) AND (fam"& _ 
                "i_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add("@high2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(11).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(11).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(11).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(12) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "UPDATE child_edu_tbl SET high3_upval = @high3_upval WHERE (family_no = @Original_family_no) AND (fam"& _ 
                "i_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add("@high3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(12).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(12).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(12).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(13) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "UPDATE child_edu_tbl SET high_school_val = @high_school_val WHERE (family_no = @Original_family_no) "& _ 
                "AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add("@high_school_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(13).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(13).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(13).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(14) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "UPDATE child_edu_tbl SET high1_val = @high1_val, high2_val = @high2_val, high3_val = @high3_val, hig"& _ 
                "h1_upval = @high1_upval, high2_upval = @high2_upval, high3_upval = @high3_upval WHERE (family_no = @"& _ 
                "Original_family_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_ed"& _ 
                "u_no)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add("@high1_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(14).Parameters.Add("@high2_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(14).Parameters.Add("@high3_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(14).Parameters.Add("@high1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(14).Parameters.Add("@high2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(14).Parameters.Add("@high3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(14).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(14).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(14).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(15) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "UPDATE child_edu_tbl SET kind3_upval = @kind3_upval WHERE (family_no = @Original_family_no) AND (fam"& _ 
                "i_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add("@kind3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(15).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(15).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(15).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(16) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "UPDATE child_edu_tbl SET kind4_upval = @kind4_upval WHERE (family_no = @Original_family_no) AND (fam"& _ 
                "i_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add("@kind4_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(16).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(16).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(16).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(17) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "UPDATE child_edu_tbl SET kind5_upval = @kind5_upval WHERE (family_no = @Original_family_no) AND (fam"& _ 
                "i_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add("@kind5_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(17).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(17).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(17).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(18) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "UPDATE child_edu_tbl SET kind6_upval = @kind6_upval WHERE (family_no = @Original_family_no) AND (fam"& _ 
                "i_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add("@kind6_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(18).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(18).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(18).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(19) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "UPDATE child_edu_tbl SET kind_school_val = @kind_school_val WHERE (family_no = @Original_family_no) "& _ 
                "AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add("@kind_school_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(19).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(19).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(19).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(20) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "UPDATE child_edu_tbl SET mid1_upval = @mid1_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add("@mid1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(20).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(20).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(20).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(21) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "UPDATE child_edu_tbl SET mid2_upval = @mid2_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add("@mid2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(21).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(21).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(21).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(22) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "UPDATE child_edu_tbl SET mid3_upval = @mid3_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add("@mid3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(22).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(22).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(22).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(23) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "UPDATE child_edu_tbl SET mid_school_val = @mid_school_val WHERE (family_no = @Original_family_no) AN"& _ 
                "D (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add("@mid_school_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(23).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(23).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(23).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(24) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "UPDATE child_edu_tbl SET mid1_val = @mid1_val, mid2_val = @mid2_val, mid3_val = @mid3_val, mid1_upva"& _ 
                "l = @mid1_upval, mid2_upval = @mid2_upval, mid3_upval = @mid3_upval WHERE (family_no = @Original_fam"& _ 
                "ily_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add("@mid1_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(24).Parameters.Add("@mid2_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(24).Parameters.Add("@mid3_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(24).Parameters.Add("@mid1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(24).Parameters.Add("@mid2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(24).Parameters.Add("@mid3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(24).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(24).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(24).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(25) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "UPDATE child_edu_tbl SET preuni1_upval = @preuni1_upval WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add("@preuni1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(25).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(25).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(25).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(26) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "UPDATE child_edu_tbl SET preuni2_upval = @preuni2_upval WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add("@preuni2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(26).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(26).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(26).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(27) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "UPDATE child_edu_tbl SET preuni3_upval = @preuni3_upval WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add("@preuni3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(27).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(27).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(27).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(28) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "UPDATE child_edu_tbl SET preuni4_upval = @preuni4_upval WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add("@preuni4_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(28).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(28).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(28).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(29) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "UPDATE child_edu_tbl SET preuni5_upval = @preuni5_upval WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add("@preuni5_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(29).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(29).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(29).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(30) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "UPDATE child_edu_tbl SET preuni6_upval = @preuni6_upval WHERE (family_no = @Original_family_no) AND "& _ 
                "(fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add("@preuni6_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(30).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(30).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(30).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(31) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "UPDATE child_edu_tbl SET preuni_school_val = @preuni_school_val WHERE (family_no = @Original_family_"& _ 
                "no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add("@preuni_school_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(31).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(31).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(31).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(32) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "UPDATE child_edu_tbl SET uni1_upval = @uni1_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add("@uni1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(32).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(32).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(32).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(33) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "UPDATE child_edu_tbl SET uni2_upval = @uni2_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add("@uni2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(33).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(33).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(33).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(34) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "UPDATE child_edu_tbl SET uni3_upval = @uni3_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add("@uni3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(34).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(34).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(34).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(35) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "UPDATE child_edu_tbl SET uni4_upval = @uni4_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35).Parameters.Add("@uni4_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(35).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(35).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(35).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(36) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "UPDATE child_edu_tbl SET uni1_val = @uni1_val, uni2_val = @uni2_val, uni3_val = @uni3_val, uni4_val "& _ 
                "= @uni4_val, uni5_val = @uni5_val, uni6_val = @uni6_val, uni1_upval = @uni1_upval, uni2_upval = @uni"& _ 
                "2_upval, uni3_upval = @uni3_upval, uni4_upval = @uni4_upval, uni5_upval = @uni5_upval, uni6_upval = "& _ 
                "@uni6_upval WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no) AND (c"& _ 
                "hild_edu_no = @Original_child_edu_no)"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36).Parameters.Add("@uni1_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni2_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni3_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni4_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni5_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni6_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni3_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni4_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni5_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@uni6_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(36).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(36).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(36).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(37) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(37).Connection = Me.Connection
            Me._commandCollection(37).CommandText = "UPDATE child_edu_tbl SET univ_school_val = @univ_school_val WHERE (family_no = @Original_family_no) "& _ 
                "AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37).Parameters.Add("@univ_school_val", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(37).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(37).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(37).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(38) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(38).Connection = Me.Connection
            Me._commandCollection(38).CommandText = "UPDATE child_edu_tbl SET upall_val = @upall_val WHERE (family_no = @Original_family_no) AND (fami_pa"& _ 
                "t_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38).Parameters.Add("@upall_val", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(38).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(38).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(38).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(39) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(39).Connection = Me.Connection
            Me._commandCollection(39).CommandText = "UPDATE child_edu_tbl SET kind1_upval = @kind1_upval WHERE (family_no = @Original_family_no) AND (fam"& _ 
                "i_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(39).Parameters.Add("@kind1_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(39).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(39).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(39).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(40) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(40).Connection = Me.Connection
            Me._commandCollection(40).CommandText = "UPDATE child_edu_tbl SET kind2_upval = @kind2_upval WHERE (family_no = @Original_family_no) AND (fam"& _ 
                "i_pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40).Parameters.Add("@kind2_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(40).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(40).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(40).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(41) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(41).Connection = Me.Connection
            Me._commandCollection(41).CommandText = "UPDATE child_edu_tbl SET uni5_upval = @uni5_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(41).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(41).Parameters.Add("@uni5_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(41).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(41).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(41).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(42) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(42).Connection = Me.Connection
            Me._commandCollection(42).CommandText = "UPDATE child_edu_tbl SET uni6_upval = @uni6_upval WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no) AND (child_edu_no = @Original_child_edu_no)"
            Me._commandCollection(42).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(42).Parameters.Add("@uni6_upval", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(42).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(42).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(42).Parameters.Add("@Original_child_edu_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.child_edu_tblDataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer, ByVal child_edu_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(child_edu_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer, ByVal child_edu_no As Integer) As moneyDataSet.child_edu_tblDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(child_edu_no,Integer)
            Dim dataTable As moneyDataSet.child_edu_tblDataTable = New moneyDataSet.child_edu_tblDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function all_val_up(ByVal all_val As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(all_val,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function ele1_upval_up(ByVal ele1_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(ele1_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function ele2_upval_up(ByVal ele2_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(ele2_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function ele3_upval_up(ByVal ele3_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(ele3_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function ele4_upval_up(ByVal ele4_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(ele4_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function ele5_upval_up(ByVal ele5_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(ele5_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function ele6_upval_up(ByVal ele6_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = CType(ele6_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function ele_school_val_up(ByVal ele_school_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(8)
            command.Parameters(0).Value = CType(ele_school_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function ele_val_up(ByVal ele1_val As Decimal, ByVal ele2_val As Decimal, ByVal ele3_val As Decimal, ByVal ele4_val As Decimal, ByVal ele5_val As Decimal, ByVal ele6_val As Decimal, ByVal ele1_upval As Decimal, ByVal ele2_upval As Decimal, ByVal ele3_upval As Decimal, ByVal ele4_upval As Decimal, ByVal ele5_upval As Decimal, ByVal ele6_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(9)
            command.Parameters(0).Value = CType(ele1_val,Decimal)
            command.Parameters(1).Value = CType(ele2_val,Decimal)
            command.Parameters(2).Value = CType(ele3_val,Decimal)
            command.Parameters(3).Value = CType(ele4_val,Decimal)
            command.Parameters(4).Value = CType(ele5_val,Decimal)
            command.Parameters(5).Value = CType(ele6_val,Decimal)
            command.Parameters(6).Value = CType(ele1_upval,Decimal)
            command.Parameters(7).Value = CType(ele2_upval,Decimal)
            command.Parameters(8).Value = CType(ele3_upval,Decimal)
            command.Parameters(9).Value = CType(ele4_upval,Decimal)
            command.Parameters(10).Value = CType(ele5_upval,Decimal)
            command.Parameters(11).Value = CType(ele6_upval,Decimal)
            command.Parameters(12).Value = CType(Original_family_no,Integer)
            command.Parameters(13).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(14).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function high1_upval_up(ByVal high1_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(10)
            command.Parameters(0).Value = CType(high1_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function high2_upval_up(ByVal high2_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(11)
            command.Parameters(0).Value = CType(high2_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function high3_upval_up(ByVal high3_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(12)
            command.Parameters(0).Value = CType(high3_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function high_school_val_up(ByVal high_school_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(13)
            command.Parameters(0).Value = CType(high_school_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function high_val_up(ByVal high1_val As Decimal, ByVal high2_val As Decimal, ByVal high3_val As Decimal, ByVal high1_upval As Decimal, ByVal high2_upval As Decimal, ByVal high3_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(14)
            command.Parameters(0).Value = CType(high1_val,Decimal)
            command.Parameters(1).Value = CType(high2_val,Decimal)
            command.Parameters(2).Value = CType(high3_val,Decimal)
            command.Parameters(3).Value = CType(high1_upval,Decimal)
            command.Parameters(4).Value = CType(high2_upval,Decimal)
            command.Parameters(5).Value = CType(high3_upval,Decimal)
            command.Parameters(6).Value = CType(Original_family_no,Integer)
            command.Parameters(7).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(8).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function kind3_upval_up(ByVal kind3_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(15)
            command.Parameters(0).Value = CType(kind3_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function kind1_upval_up(ByVal kind1_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(39)
            command.Parameters(0).Value = CType(kind1_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function kind2_upval_up(ByVal kind2_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(40)
            command.Parameters(0).Value = CType(kind2_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function kind4_upval_up(ByVal kind4_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(16)
            command.Parameters(0).Value = CType(kind4_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function kind5_upval_up(ByVal kind5_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(17)
            command.Parameters(0).Value = CType(kind5_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function kind6_upval_up(ByVal kind6_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(18)
            command.Parameters(0).Value = CType(kind6_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function kind_school_val_up(ByVal kind_school_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(19)
            command.Parameters(0).Value = CType(kind_school_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function mid1_upval_up(ByVal mid1_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(20)
            command.Parameters(0).Value = CType(mid1_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function mid2_upval_up(ByVal mid2_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(21)
            command.Parameters(0).Value = CType(mid2_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function mid3_upval_up(ByVal mid3_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(22)
            command.Parameters(0).Value = CType(mid3_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function mid_school_val_up(ByVal mid_school_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(23)
            command.Parameters(0).Value = CType(mid_school_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function mid_val_up(ByVal mid1_val As Decimal, ByVal mid2_val As Decimal, ByVal mid3_val As Decimal, ByVal mid1_upval As Decimal, ByVal mid2_upval As Decimal, ByVal mid3_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(24)
            command.Parameters(0).Value = CType(mid1_val,Decimal)
            command.Parameters(1).Value = CType(mid2_val,Decimal)
            command.Parameters(2).Value = CType(mid3_val,Decimal)
            command.Parameters(3).Value = CType(mid1_upval,Decimal)
            command.Parameters(4).Value = CType(mid2_upval,Decimal)
            command.Parameters(5).Value = CType(mid3_upval,Decimal)
            command.Parameters(6).Value = CType(Original_family_no,Integer)
            command.Parameters(7).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(8).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function preuni1_upval_up(ByVal preuni1_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(25)
            command.Parameters(0).Value = CType(preuni1_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function preuni2_upval_up(ByVal preuni2_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(26)
            command.Parameters(0).Value = CType(preuni2_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function preuni3_upval_up(ByVal preuni3_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(27)
            command.Parameters(0).Value = CType(preuni3_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function preuni4_upval_up(ByVal preuni4_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(28)
            command.Parameters(0).Value = CType(preuni4_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function preuni5_upval_up(ByVal preuni5_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(29)
            command.Parameters(0).Value = CType(preuni5_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function preuni6_upval_up(ByVal preuni6_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(30)
            command.Parameters(0).Value = CType(preuni6_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function preuni_school_val_up(ByVal preuni_school_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(31)
            command.Parameters(0).Value = CType(preuni_school_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function uni1_upval_up(ByVal uni1_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(32)
            command.Parameters(0).Value = CType(uni1_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function uni2_upval_up(ByVal uni2_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(33)
            command.Parameters(0).Value = CType(uni2_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function uni3_upval_up(ByVal uni3_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(34)
            command.Parameters(0).Value = CType(uni3_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function uni4_upval_up(ByVal uni4_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(35)
            command.Parameters(0).Value = CType(uni4_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function uni5_upval_up(ByVal uni5_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(41)
            command.Parameters(0).Value = CType(uni5_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function uni6_upval_up(ByVal uni6_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(42)
            command.Parameters(0).Value = CType(uni6_upval,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function uni_val_up(ByVal uni1_val As Decimal, ByVal uni2_val As Decimal, ByVal uni3_val As Decimal, ByVal uni4_val As Decimal, ByVal uni5_val As Decimal, ByVal uni6_val As Decimal, ByVal uni1_upval As Decimal, ByVal uni2_upval As Decimal, ByVal uni3_upval As Decimal, ByVal uni4_upval As Decimal, ByVal uni5_upval As Decimal, ByVal uni6_upval As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(36)
            command.Parameters(0).Value = CType(uni1_val,Decimal)
            command.Parameters(1).Value = CType(uni2_val,Decimal)
            command.Parameters(2).Value = CType(uni3_val,Decimal)
            command.Parameters(3).Value = CType(uni4_val,Decimal)
            command.Parameters(4).Value = CType(uni5_val,Decimal)
            command.Parameters(5).Value = CType(uni6_val,Decimal)
            command.Parameters(6).Value = CType(uni1_upval,Decimal)
            command.Parameters(7).Value = CType(uni2_upval,Decimal)
            command.Parameters(8).Value = CType(uni3_upval,Decimal)
            command.Parameters(9).Value = CType(uni4_upval,Decimal)
            command.Parameters(10).Value = CType(uni5_upval,Decimal)
            command.Parameters(11).Value = CType(uni6_upval,Decimal)
            command.Parameters(12).Value = CType(Original_family_no,Integer)
            command.Parameters(13).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(14).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function univ_school_val_up(ByVal univ_school_val As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(37)
            command.Parameters(0).Value = CType(univ_school_val,Integer)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
        Public Overloads Overridable Function upall_val_up(ByVal upall_val As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer, ByVal Original_child_edu_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(38)
            command.Parameters(0).Value = CType(upall_val,Decimal)
            command.Parameters(1).Value = CType(Original_family_no,Integer)
            command.Parameters(2).Value = CType(Original_fami_pat_no,Integer)
            command.Parameters(3).Value = CType(Original_child_edu_no,Integer)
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
    Partial Public Class child_edu_tbl1TableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [upall"& _ 
                "_val], [all_val]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14,"& _ 
                " @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT i"& _ 
                "d, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcar"& _ 
                "e_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val,"& _ 
                " mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni"& _ 
                "_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, uni"& _ 
                "v_school_val, upall_val, all_val FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [upall_val] = @p28, [all_val"& _ 
                "] = @p29 WHERE (([id] = @p30))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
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
                "age, univ_school_val, upall_val, all_val, (SELECT age FROM fam_stru_tbl WHERE (fam_stru_tbl.family_n"& _ 
                "o = child_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = child_edu_tbl.fami_pat_no) AND (fam_str"& _ 
                "u_tbl.fam_name = child_edu_tbl.child_edu_fs_no)) AS age FROM child_edu_tbl WHERE (family_no = @famil"& _ 
                "y_no) AND (fami_pat_no = @fami_pat_no) AND (child_edu_no = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no) SELECT @Original_family_no, @Origin"& _ 
                "al_fami_pat_no, 1 WHERE NOT EXISTS (SELECT id FROM child_edu_tbl WHERE (family_no = @Original_family"& _ 
                "_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = 1));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE child_edu_tbl SET sch_status_mno = @sch_status_mno, sch_status_grade = @sch_status_grade, chi"& _ 
                "ld_edu_fs_no = @child_edu_fs_no WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original"& _ 
                "_fami_pat_no) AND (child_edu_no = 1)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@sch_status_mno", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@sch_status_grade", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@child_edu_fs_no", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.child_edu_tbl1DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.child_edu_tbl1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.child_edu_tbl1DataTable = New moneyDataSet.child_edu_tbl1DataTable()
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
    Partial Public Class child_edu_tbl2TableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl2"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [all_v"& _ 
                "al], [upall_val]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14,"& _ 
                " @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT i"& _ 
                "d, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcar"& _ 
                "e_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val,"& _ 
                " mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni"& _ 
                "_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, uni"& _ 
                "v_school_val, all_val, upall_val FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [all_val] = @p28, [upall_val"& _ 
                "] = @p29 WHERE (([id] = @p30))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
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
                "age, univ_school_val, all_val, upall_val, (SELECT age FROM fam_stru_tbl WHERE (fam_stru_tbl.family_n"& _ 
                "o = child_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = child_edu_tbl.fami_pat_no) AND (fam_str"& _ 
                "u_tbl.fam_name = child_edu_tbl.child_edu_fs_no)) AS age FROM child_edu_tbl WHERE (family_no = @famil"& _ 
                "y_no) AND (fami_pat_no = @fami_pat_no) AND (child_edu_no = 2)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no) SELECT @Original_family_no, @Origin"& _ 
                "al_fami_pat_no, 2 WHERE NOT EXISTS (SELECT id FROM child_edu_tbl WHERE (family_no = @Original_family"& _ 
                "_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = 2));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE child_edu_tbl SET sch_status_mno = @sch_status_mno, sch_status_grade = @sch_status_grade, chi"& _ 
                "ld_edu_fs_no = @child_edu_fs_no WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original"& _ 
                "_fami_pat_no) AND (child_edu_no = 2)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@sch_status_mno", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@sch_status_grade", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@child_edu_fs_no", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.child_edu_tbl2DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.child_edu_tbl2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.child_edu_tbl2DataTable = New moneyDataSet.child_edu_tbl2DataTable()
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
    Partial Public Class child_edu_tbl3TableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl3"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [all_v"& _ 
                "al], [upall_val]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14,"& _ 
                " @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT i"& _ 
                "d, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcar"& _ 
                "e_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val,"& _ 
                " mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni"& _ 
                "_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, uni"& _ 
                "v_school_val, all_val, upall_val FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [all_val] = @p28, [upall_val"& _ 
                "] = @p29 WHERE (([id] = @p30))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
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
                "age, univ_school_val, all_val, upall_val, (SELECT age FROM fam_stru_tbl WHERE (fam_stru_tbl.family_n"& _ 
                "o = child_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = child_edu_tbl.fami_pat_no) AND (fam_str"& _ 
                "u_tbl.fam_name = child_edu_tbl.child_edu_fs_no)) AS age FROM child_edu_tbl WHERE (family_no = @famil"& _ 
                "y_no) AND (fami_pat_no = @fami_pat_no) AND (child_edu_no = 3)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no) SELECT @Original_family_no, @Origin"& _ 
                "al_fami_pat_no, 3 WHERE NOT EXISTS (SELECT id FROM child_edu_tbl WHERE (family_no = @Original_family"& _ 
                "_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = 3));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE child_edu_tbl SET sch_status_mno = @sch_status_mno, sch_status_grade = @sch_status_grade, chi"& _ 
                "ld_edu_fs_no = @child_edu_fs_no WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original"& _ 
                "_fami_pat_no) AND (child_edu_no = 3)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@sch_status_mno", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@sch_status_grade", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@child_edu_fs_no", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.child_edu_tbl3DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.child_edu_tbl3DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.child_edu_tbl3DataTable = New moneyDataSet.child_edu_tbl3DataTable()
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
    Partial Public Class child_edu_tbl4TableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl4"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [all_v"& _ 
                "al], [upall_val]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14,"& _ 
                " @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT i"& _ 
                "d, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcar"& _ 
                "e_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val,"& _ 
                " mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni"& _ 
                "_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, uni"& _ 
                "v_school_val, all_val, upall_val FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [all_val] = @p28, [upall_val"& _ 
                "] = @p29 WHERE (([id] = @p30))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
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
                "age, univ_school_val, all_val, upall_val, (SELECT age FROM fam_stru_tbl WHERE (fam_stru_tbl.family_n"& _ 
                "o = child_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = child_edu_tbl.fami_pat_no) AND (fam_str"& _ 
                "u_tbl.fam_name = child_edu_tbl.child_edu_fs_no)) AS age FROM child_edu_tbl WHERE (family_no = @famil"& _ 
                "y_no) AND (fami_pat_no = @fami_pat_no) AND (child_edu_no = 4)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no) SELECT @Original_family_no, @Origin"& _ 
                "al_fami_pat_no, 4 WHERE NOT EXISTS (SELECT id FROM child_edu_tbl WHERE (family_no = @Original_family"& _ 
                "_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = 4));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE child_edu_tbl SET sch_status_mno = @sch_status_mno, sch_status_grade = @sch_status_grade, chi"& _ 
                "ld_edu_fs_no = @child_edu_fs_no WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original"& _ 
                "_fami_pat_no) AND (child_edu_no = 4)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@sch_status_mno", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@sch_status_grade", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@child_edu_fs_no", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.child_edu_tbl4DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.child_edu_tbl4DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.child_edu_tbl4DataTable = New moneyDataSet.child_edu_tbl4DataTable()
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
    Partial Public Class child_edu_tbl5TableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl5"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [all_v"& _ 
                "al], [upall_val]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14,"& _ 
                " @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT i"& _ 
                "d, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcar"& _ 
                "e_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val,"& _ 
                " mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni"& _ 
                "_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, uni"& _ 
                "v_school_val, all_val, upall_val FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [all_val] = @p28, [upall_val"& _ 
                "] = @p29 WHERE (([id] = @p30))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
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
                "age, univ_school_val, all_val, upall_val, (SELECT age FROM fam_stru_tbl WHERE (fam_stru_tbl.family_n"& _ 
                "o = child_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = child_edu_tbl.fami_pat_no) AND (fam_str"& _ 
                "u_tbl.fam_name = child_edu_tbl.child_edu_fs_no)) AS age FROM child_edu_tbl WHERE (family_no = @famil"& _ 
                "y_no) AND (fami_pat_no = @fami_pat_no) AND (child_edu_no = 5)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no) SELECT @Original_family_no, @Origin"& _ 
                "al_fami_pat_no, 5 WHERE NOT EXISTS (SELECT id FROM child_edu_tbl WHERE (family_no = @Original_family"& _ 
                "_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = 5));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE child_edu_tbl SET sch_status_mno = @sch_status_mno, sch_status_grade = @sch_status_grade, chi"& _ 
                "ld_edu_fs_no = @child_edu_fs_no WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original"& _ 
                "_fami_pat_no) AND (child_edu_no = 5)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@sch_status_mno", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@sch_status_grade", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@child_edu_fs_no", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.child_edu_tbl5DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.child_edu_tbl5DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.child_edu_tbl5DataTable = New moneyDataSet.child_edu_tbl5DataTable()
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
    Partial Public Class child_edu_tbl6TableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl6"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [all_v"& _ 
                "al], [upall_val]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14,"& _ 
                " @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT i"& _ 
                "d, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcar"& _ 
                "e_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val,"& _ 
                " mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni"& _ 
                "_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, uni"& _ 
                "v_school_val, all_val, upall_val FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [all_val] = @p28, [upall_val"& _ 
                "] = @p29 WHERE (([id] = @p30))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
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
                "age, univ_school_val, all_val, upall_val, (SELECT age FROM fam_stru_tbl WHERE (fam_stru_tbl.family_n"& _ 
                "o = child_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = child_edu_tbl.fami_pat_no) AND (fam_str"& _ 
                "u_tbl.fam_name = child_edu_tbl.child_edu_fs_no)) AS age FROM child_edu_tbl WHERE (family_no = @famil"& _ 
                "y_no) AND (fami_pat_no = @fami_pat_no) AND (child_edu_no = 6)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no) SELECT @Original_family_no, @Origin"& _ 
                "al_fami_pat_no, 6 WHERE NOT EXISTS (SELECT id FROM child_edu_tbl WHERE (family_no = @Original_family"& _ 
                "_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = 6));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE child_edu_tbl SET sch_status_mno = @sch_status_mno, sch_status_grade = @sch_status_grade, chi"& _ 
                "ld_edu_fs_no = @child_edu_fs_no WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original"& _ 
                "_fami_pat_no) AND (child_edu_no = 6)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@sch_status_mno", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@sch_status_grade", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@child_edu_fs_no", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.child_edu_tbl6DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.child_edu_tbl6DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.child_edu_tbl6DataTable = New moneyDataSet.child_edu_tbl6DataTable()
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
    Partial Public Class child_edu_tbl7TableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl7"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [all_v"& _ 
                "al], [upall_val]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14,"& _ 
                " @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT i"& _ 
                "d, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcar"& _ 
                "e_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val,"& _ 
                " mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni"& _ 
                "_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, uni"& _ 
                "v_school_val, all_val, upall_val FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [all_val] = @p28, [upall_val"& _ 
                "] = @p29 WHERE (([id] = @p30))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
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
                "age, univ_school_val, all_val, upall_val, (SELECT age FROM fam_stru_tbl WHERE (fam_stru_tbl.family_n"& _ 
                "o = child_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = child_edu_tbl.fami_pat_no) AND (fam_str"& _ 
                "u_tbl.fam_name = child_edu_tbl.child_edu_fs_no)) AS age FROM child_edu_tbl WHERE (family_no = @famil"& _ 
                "y_no) AND (fami_pat_no = @fami_pat_no) AND (child_edu_no = 7)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no) SELECT @Original_family_no, @Origin"& _ 
                "al_fami_pat_no, 7 WHERE NOT EXISTS (SELECT id FROM child_edu_tbl WHERE (family_no = @Original_family"& _ 
                "_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = 7));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE child_edu_tbl SET sch_status_mno = @sch_status_mno, sch_status_grade = @sch_status_grade, chi"& _ 
                "ld_edu_fs_no = @child_edu_fs_no WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original"& _ 
                "_fami_pat_no) AND (child_edu_no = 7)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@sch_status_mno", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@sch_status_grade", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@child_edu_fs_no", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.child_edu_tbl7DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.child_edu_tbl7DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.child_edu_tbl7DataTable = New moneyDataSet.child_edu_tbl7DataTable()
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
    Partial Public Class child_edu_tbl8TableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl8"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [all_v"& _ 
                "al], [upall_val]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14,"& _ 
                " @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT i"& _ 
                "d, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcar"& _ 
                "e_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val,"& _ 
                " mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni"& _ 
                "_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, uni"& _ 
                "v_school_val, all_val, upall_val FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [all_val] = @p28, [upall_val"& _ 
                "] = @p29 WHERE (([id] = @p30))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "all_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "upall_val"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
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
                "age, univ_school_val, all_val, upall_val, (SELECT age FROM fam_stru_tbl WHERE (fam_stru_tbl.family_n"& _ 
                "o = child_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = child_edu_tbl.fami_pat_no) AND (fam_str"& _ 
                "u_tbl.fam_name = child_edu_tbl.child_edu_fs_no)) AS age FROM child_edu_tbl WHERE (family_no = @famil"& _ 
                "y_no) AND (fami_pat_no = @fami_pat_no) AND (child_edu_no = 8)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "INSERT INTO child_edu_tbl (family_no, fami_pat_no, child_edu_no) SELECT @Original_family_no, @Origin"& _ 
                "al_fami_pat_no, 8 WHERE NOT EXISTS (SELECT id FROM child_edu_tbl WHERE (family_no = @Original_family"& _ 
                "_no) AND (fami_pat_no = @Original_fami_pat_no) AND (child_edu_no = 8));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UPDATE child_edu_tbl SET sch_status_mno = @sch_status_mno, sch_status_grade = @sch_status_grade, chi"& _ 
                "ld_edu_fs_no = @child_edu_fs_no WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original"& _ 
                "_fami_pat_no) AND (child_edu_no = 8)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@sch_status_mno", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@sch_status_grade", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@child_edu_fs_no", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.child_edu_tbl8DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.child_edu_tbl8DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.child_edu_tbl8DataTable = New moneyDataSet.child_edu_tbl8DataTable()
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
    Partial Public Class child_edu_tbl_upvalTableAdapter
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
            tableMapping.DataSetTable = "child_edu_tbl_upval"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [child_edu_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [child_edu_tbl] ([family_no], [fami_pat_no], [child_edu_no], [child_edu_fs_no], [sch_sta"& _ 
                "tus_mno], [sch_status_grade], [childcare_year], [kind_school_mno], [kind_ent_age], [kind_school_val]"& _ 
                ", [ele_school_mno], [ele_ent_age], [ele_school_val], [mid_school_mno], [mid_ent_age], [mid_school_va"& _ 
                "l], [high_school_mno], [high_ent_age], [high_school_val], [preuni_school_mno], [preuni_ent_age], [pr"& _ 
                "euni_school_val], [collenge_mno], [study_mno], [area_mno], [univ_ent_age], [univ_school_val], [ele1_"& _ 
                "val], [ele2_val], [ele3_val], [ele4_val], [ele5_val], [ele6_val], [mid1_val], [mid2_val], [mid3_val]"& _ 
                ", [high1_val], [high2_val], [high3_val], [uni1_val], [uni2_val], [uni3_val], [uni4_val], [uni5_val],"& _ 
                " [uni6_val], [kind1_val], [kind2_val], [kind3_val], [preuni1_val], [preuni2_val], [preuni3_val], [pr"& _ 
                "euni4_val], [preuni5_val], [preuni6_val], [kind4_val], [kind5_val], [kind6_val], [all_val], [upall_v"& _ 
                "al], [kind1_upval], [kind2_upval], [kind3_upval], [kind4_upval], [kind5_upval], [kind6_upval], [ele1"& _ 
                "_upval], [ele2_upval], [ele3_upval], [ele4_upval], [ele5_upval], [ele6_upval], [mid1_upval], [mid2_u"& _ 
                "pval], [mid3_upval], [high1_upval], [high2_upval], [high3_upval], [preuni1_upval], [preuni2_upval], "& _ 
                "[preuni3_upval], [preuni4_upval], [preuni5_upval], [preuni6_upval], [uni1_upval], [uni2_upval], [uni"& _ 
                "3_upval], [uni4_upval], [uni5_upval], [uni6_upval]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, "& _ 
                "@p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25,"& _ 
                " @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p4"& _ 
                "2, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @"& _ 
                "p59, @p60, @p61, @p62, @p63, @p64, @p65, @p66, @p67, @p68, @p69, @p70, @p71, @p72, @p73, @p74, @p75,"& _ 
                " @p76, @p77, @p78, @p79, @p80, @p81, @p82, @p83, @p84, @p85, @p86, @p87, @p88, @p89);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, fam"& _ 
                "ily_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcare_year"& _ 
                ", kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val, mid_s"& _ 
                "chool_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni_schoo"& _ 
                "l_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, univ_scho"& _ 
                "ol_val, ele1_val, ele2_val, ele3_val, ele4_val, ele5_val, ele6_val, mid1_val, mid2_val, mid3_val, hi"& _ 
                "gh1_val, high2_val, high3_val, uni1_val, uni2_val, uni3_val, uni4_val, uni5_val, uni6_val, kind1_val"& _ 
                ", kind2_val, kind3_val, preuni1_val, preuni2_val, preuni3_val, preuni4_val, preuni5_val, preuni6_val"& _ 
                ", kind4_val, kind5_val, kind6_val, all_val, upall_val, kind1_upval, kind2_upval, kind3_upval, kind4_"& _ 
                "upval, kind5_upval, kind6_upval, ele1_upval, ele2_upval, ele3_upval, ele4_upval, ele5_upval, ele6_up"& _ 
                "val, mid1_upval, mid2_upval, mid3_upval, high1_upval, high2_upval, high3_upval, preuni1_upval, preun"& _ 
                "i2_upval, preuni3_upval, preuni4_upval, preuni5_upval, preuni6_upval, uni1_upval, uni2_upval, uni3_u"& _ 
                "pval, uni4_upval, uni5_upval, uni6_upval FROM child_edu_tbl WHERE (id = last_insert_rowid())"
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
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [child_edu_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [child_edu_no] = @p3, [child_edu_"& _ 
                "fs_no] = @p4, [sch_status_mno] = @p5, [sch_status_grade] = @p6, [childcare_year] = @p7, [kind_school"& _ 
                "_mno] = @p8, [kind_ent_age] = @p9, [kind_school_val] = @p10, [ele_school_mno] = @p11, [ele_ent_age] "& _ 
                "= @p12, [ele_school_val] = @p13, [mid_school_mno] = @p14, [mid_ent_age] = @p15, [mid_school_val] = @"& _ 
                "p16, [high_school_mno] = @p17, [high_ent_age] = @p18, [high_school_val] = @p19, [preuni_school_mno] "& _ 
                "= @p20, [preuni_ent_age] = @p21, [preuni_school_val] = @p22, [collenge_mno] = @p23, [study_mno] = @p"& _ 
                "24, [area_mno] = @p25, [univ_ent_age] = @p26, [univ_school_val] = @p27, [ele1_val] = @p28, [ele2_val"& _ 
                "] = @p29, [ele3_val] = @p30, [ele4_val] = @p31, [ele5_val] = @p32, [ele6_val] = @p33, [mid1_val] = @"& _ 
                "p34, [mid2_val] = @p35, [mid3_val] = @p36, [high1_val] = @p37, [high2_val] = @p38, [high3_val] = @p3"& _ 
                "9, [uni1_val] = @p40, [uni2_val] = @p41, [uni3_val] = @p42, [uni4_val] = @p43, [uni5_val] = @p44, [u"& _ 
                "ni6_val] = @p45, [kind1_val] = @p46, [kind2_val] = @p47, [kind3_val] = @p48, [preuni1_val] = @p49, ["& _ 
                "preuni2_val] = @p50, [preuni3_val] = @p51, [preuni4_val] = @p52, [preuni5_val] = @p53, [preuni6_val]"& _ 
                " = @p54, [kind4_val] = @p55, [kind5_val] = @p56, [kind6_val] = @p57, [all_val] = @p58, [upall_val] ="& _ 
                " @p59, [kind1_upval] = @p60, [kind2_upval] = @p61, [kind3_upval] = @p62, [kind4_upval] = @p63, [kind"& _ 
                "5_upval] = @p64, [kind6_upval] = @p65, [ele1_upval] = @p66, [ele2_upval] = @p67, [ele3_upval] = @p68"& _ 
                ", [ele4_upval] = @p69, [ele5_upval] = @p70, [ele6_upval] = @p71, [mid1_upval] = @p72, [mid2_upval] ="& _ 
                " @p73, [mid3_upval] = @p74, [high1_upval] = @p75, [high2_upval] = @p76, [high3_upval] = @p77, [preun"& _ 
                "i1_upval] = @p78, [preuni2_upval] = @p79, [preuni3_upval] = @p80, [preuni4_upval] = @p81, [preuni5_u"& _ 
                "pval] = @p82, [preuni6_upval] = @p83, [uni1_upval] = @p84, [uni2_upval] = @p85, [uni3_upval] = @p86,"& _ 
                " [uni4_upval] = @p87, [uni5_upval] = @p88, [uni6_upval] = @p89 WHERE (([id] = @p90))"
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
            Me._adapter.UpdateCommand.Parameters.Add("@p90", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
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
                "_upval, uni3_upval, uni4_upval, uni5_upval, uni6_upval, (SELECT age FROM fam_stru_tbl WHERE (fam_str"& _ 
                "u_tbl.family_no = child_edu_tbl.family_no) AND (fam_stru_tbl.fami_pat_no = child_edu_tbl.fami_pat_no"& _ 
                ") AND (fam_stru_tbl.fam_name = child_edu_tbl.child_edu_fs_no)) AS age FROM child_edu_tbl WHERE (fami"& _ 
                "ly_no = @family_no) AND (fami_pat_no = @fami_pat_no)"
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
