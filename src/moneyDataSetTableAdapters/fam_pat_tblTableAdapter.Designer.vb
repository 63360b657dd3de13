Option Strict Off
Option Explicit On


Namespace moneyDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class fam_pat_tblTableAdapter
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
            tableMapping.DataSetTable = "fam_pat_tbl"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [fam_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [fam_pat_tbl] ([family_no], [fami_pat_no], [pat_name], [pat_detail], [base_date], [updat"& _ 
                "e_date], [closing_month], [all_income], [all_pay], [insert_date], [fin_all], [real_state_all], [loan"& _ 
                "_all], [li_ins_all], [da_ins_all], [ins_all], [all_inc_all], [oth_inc_all], [disp_inc_all], [re_int_"& _ 
                "all], [tmp_inc_all], [ano_inc_all], [soc_ins_all], [tax_all], [payment_all], [housing_all], [educati"& _ 
                "on_all], [help_all], [durable_goods_all], [lesure_all], [second_life_all], [li_ins_yearall], [da_ins"& _ 
                "_yearall], [ins_yearall], [all_inc_yearall], [oth_inc_yearall], [re_int_yearall], [tmp_inc_yearall],"& _ 
                " [ano_inc_yearall], [soc_ins_yearall], [tax_yearall], [disp_inc_yearall], [eme_re_int_yearall], [eme"& _ 
                "_re_int_all], [eme_tmp_yearall], [eme_tmp_all], [eme_ano_yearall], [eme_ano_all], [eme_soc_ins_yeara"& _ 
                "ll], [eme_soc_ins_all], [eme_tax_yearall], [eme_tax_all], [eme_loan_all], [eme_life_ins_yearall], [e"& _ 
                "me_life_ins_all], [eme_damege_ins_yearall], [eme_damega_ins_all], [eme_disp_yearall], [eme_disp_all]"& _ 
                ", [eme_ins_yearall], [eme_ins_all], [payment_alls], [all_income_chk], [ano_income_chk], [child_mar_c"& _ 
                "hk], [damage_ins_chk], [durable_goods_chk], [eme_damage_ins_chk], [eme_life_ins_chk], [eme_loan_chk]"& _ 
                ", [financal_asset_chk], [house_chk], [life_ins_chk], [leisure_chk], [loan_chk], [oth_income_chk], [p"& _ 
                "ayment_chk], [re_interd_chk], [second_life_chk], [soc_ins_chk], [surpen_fai_chk], [tax_chk], [tmp_in"& _ 
                "come_chk], [real_estate_chk], [bus_bene_chk], [eme_re_interd_chk], [eme_soc_ins_chk], [eme_tax_chk],"& _ 
                " [eme_tmp_income_chk], [eme_ano_income_chk], [child_edu_chk]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, "& _ 
                "@p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @"& _ 
                "p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40,"& _ 
                " @p41, @p42, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p5"& _ 
                "7, @p58, @p59, @p60, @p61, @p62, @p63, @p64, @p65, @p66, @p67, @p68, @p69, @p70, @p71, @p72, @p73, @"& _ 
                "p74, @p75, @p76, @p77, @p78, @p79, @p80, @p81, @p82, @p83, @p84, @p85, @p86, @p87, @p88, @p89, @p90,"& _ 
                " @p91);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, closing_mon"& _ 
                "th, all_income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins"& _ 
                "_all, all_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax"& _ 
                "_all, payment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_"& _ 
                "all, li_ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, "& _ 
                "tmp_inc_yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall"& _ 
                ", eme_re_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, e"& _ 
                "me_soc_ins_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, "& _ 
                "eme_damege_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins"& _ 
                "_all, payment_alls, all_income_chk, ano_income_chk, child_mar_chk, damage_ins_chk, durable_goods_chk"& _ 
                ", eme_damage_ins_chk, eme_life_ins_chk, eme_loan_chk, financal_asset_chk, house_chk, life_ins_chk, l"& _ 
                "eisure_chk, loan_chk, oth_income_chk, payment_chk, re_interd_chk, second_life_chk, soc_ins_chk, surp"& _ 
                "en_fai_chk, tax_chk, tmp_income_chk, real_estate_chk, bus_bene_chk, eme_re_interd_chk, eme_soc_ins_c"& _ 
                "hk, eme_tax_chk, eme_tmp_income_chk, eme_ano_income_chk, child_edu_chk FROM fam_pat_tbl WHERE (id = "& _ 
                "last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.InsertCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.InsertCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.InsertCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Bit).SourceColumn = "all_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p64", Global.System.Data.SqlDbType.Bit).SourceColumn = "ano_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p65", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p66", Global.System.Data.SqlDbType.Bit).SourceColumn = "damage_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p67", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p68", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_damage_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p69", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_life_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p70", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_loan_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p71", Global.System.Data.SqlDbType.Bit).SourceColumn = "financal_asset_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p72", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p73", Global.System.Data.SqlDbType.Bit).SourceColumn = "life_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p74", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p75", Global.System.Data.SqlDbType.Bit).SourceColumn = "loan_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p76", Global.System.Data.SqlDbType.Bit).SourceColumn = "oth_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p77", Global.System.Data.SqlDbType.Bit).SourceColumn = "payment_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p78", Global.System.Data.SqlDbType.Bit).SourceColumn = "re_interd_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p79", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p80", Global.System.Data.SqlDbType.Bit).SourceColumn = "soc_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p81", Global.System.Data.SqlDbType.Bit).SourceColumn = "surpen_fai_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p82", Global.System.Data.SqlDbType.Bit).SourceColumn = "tax_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p83", Global.System.Data.SqlDbType.Bit).SourceColumn = "tmp_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p84", Global.System.Data.SqlDbType.Bit).SourceColumn = "real_estate_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p85", Global.System.Data.SqlDbType.Bit).SourceColumn = "bus_bene_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p86", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_re_interd_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p87", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_soc_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p88", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_tax_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p89", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_tmp_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p90", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_ano_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p91", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [fam_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [pat_name] = @p3, [pat_detail] = @p"& _ 
                "4, [base_date] = @p5, [update_date] = @p6, [closing_month] = @p7, [all_income] = @p8, [all_pay] = @p"& _ 
                "9, [insert_date] = @p10, [fin_all] = @p11, [real_state_all] = @p12, [loan_all] = @p13, [li_ins_all] "& _ 
                "= @p14, [da_ins_all] = @p15, [ins_all] = @p16, [all_inc_all] = @p17, [oth_inc_all] = @p18, [disp_inc"& _ 
                "_all] = @p19, [re_int_all] = @p20, [tmp_inc_all] = @p21, [ano_inc_all] = @p22, [soc_ins_all] = @p23,"& _ 
                " [tax_all] = @p24, [payment_all] = @p25, [housing_all] = @p26, [education_all] = @p27, [help_all] = "& _ 
                "@p28, [durable_goods_all] = @p29, [lesure_all] = @p30, [second_life_all] = @p31, [li_ins_yearall] = "& _ 
                "@p32, [da_ins_yearall] = @p33, [ins_yearall] = @p34, [all_inc_yearall] = @p35, [oth_inc_yearall] = @"& _ 
                "p36, [re_int_yearall] = @p37, [tmp_inc_yearall] = @p38, [ano_inc_yearall] = @p39, [soc_ins_yearall] "& _ 
                "= @p40, [tax_yearall] = @p41, [disp_inc_yearall] = @p42, [eme_re_int_yearall] = @p43, [eme_re_int_al"& _ 
                "l] = @p44, [eme_tmp_yearall] = @p45, [eme_tmp_all] = @p46, [eme_ano_yearall] = @p47, [eme_ano_all] ="& _ 
                " @p48, [eme_soc_ins_yearall] = @p49, [eme_soc_ins_all] = @p50, [eme_tax_yearall] = @p51, [eme_tax_al"& _ 
                "l] = @p52, [eme_loan_all] = @p53, [eme_life_ins_yearall] = @p54, [eme_life_ins_all] = @p55, [eme_dam"& _ 
                "ege_ins_yearall] = @p56, [eme_damega_ins_all] = @p57, [eme_disp_yearall] = @p58, [eme_disp_all] = @p"& _ 
                "59, [eme_ins_yearall] = @p60, [eme_ins_all] = @p61, [payment_alls] = @p62, [all_income_chk] = @p63, "& _ 
                "[ano_income_chk] = @p64, [child_mar_chk] = @p65, [damage_ins_chk] = @p66, [durable_goods_chk] = @p67"& _ 
                ", [eme_damage_ins_chk] = @p68, [eme_life_ins_chk] = @p69, [eme_loan_chk] = @p70, [financal_asset_chk"& _ 
                "] = @p71, [house_chk] = @p72, [life_ins_chk] = @p73, [leisure_chk] = @p74, [loan_chk] = @p75, [oth_i"& _ 
                "ncome_chk] = @p76, [payment_chk] = @p77, [re_interd_chk] = @p78, [second_life_chk] = @p79, [soc_ins_"& _ 
                "chk] = @p80, [surpen_fai_chk] = @p81, [tax_chk] = @p82, [tmp_income_chk] = @p83, [real_estate_chk] ="& _ 
                " @p84, [bus_bene_chk] = @p85, [eme_re_interd_chk] = @p86, [eme_soc_ins_chk] = @p87, [eme_tax_chk] = "& _ 
                "@p88, [eme_tmp_income_chk] = @p89, [eme_ano_income_chk] = @p90, [child_edu_chk] = @p91 WHERE (([id] "& _ 
                "= @p92))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.UpdateCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Bit).SourceColumn = "all_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p64", Global.System.Data.SqlDbType.Bit).SourceColumn = "ano_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p65", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p66", Global.System.Data.SqlDbType.Bit).SourceColumn = "damage_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p67", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p68", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_damage_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p69", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_life_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p70", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_loan_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p71", Global.System.Data.SqlDbType.Bit).SourceColumn = "financal_asset_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p72", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p73", Global.System.Data.SqlDbType.Bit).SourceColumn = "life_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p74", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p75", Global.System.Data.SqlDbType.Bit).SourceColumn = "loan_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p76", Global.System.Data.SqlDbType.Bit).SourceColumn = "oth_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p77", Global.System.Data.SqlDbType.Bit).SourceColumn = "payment_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p78", Global.System.Data.SqlDbType.Bit).SourceColumn = "re_interd_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p79", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p80", Global.System.Data.SqlDbType.Bit).SourceColumn = "soc_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p81", Global.System.Data.SqlDbType.Bit).SourceColumn = "surpen_fai_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p82", Global.System.Data.SqlDbType.Bit).SourceColumn = "tax_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p83", Global.System.Data.SqlDbType.Bit).SourceColumn = "tmp_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p84", Global.System.Data.SqlDbType.Bit).SourceColumn = "real_estate_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p85", Global.System.Data.SqlDbType.Bit).SourceColumn = "bus_bene_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p86", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_re_interd_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p87", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_soc_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p88", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_tax_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p89", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_tmp_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p90", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_ano_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p91", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p92", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, closing_month, all_"& _ 
                "income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins_all, al"& _ 
                "l_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, pa"& _ 
                "yment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_all, li_"& _ 
                "ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_"& _ 
                "yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re"& _ 
                "_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_i"& _ 
                "ns_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_dame"& _ 
                "ge_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, pa"& _ 
                "yment_alls, all_income_chk, ano_income_chk, child_mar_chk, damage_ins_chk, durable_goods_chk, eme_da"& _ 
                "mage_ins_chk, eme_life_ins_chk, eme_loan_chk, financal_asset_chk, house_chk, life_ins_chk, leisure_c"& _ 
                "hk, loan_chk, oth_income_chk, payment_chk, re_interd_chk, second_life_chk, soc_ins_chk, surpen_fai_c"& _ 
                "hk, tax_chk, tmp_income_chk, real_estate_chk, bus_bene_chk, eme_re_interd_chk, eme_soc_ins_chk, eme_"& _ 
                "tax_chk, eme_tmp_income_chk, eme_ano_income_chk, child_edu_chk FROM fam_pat_tbl WHERE (family_no = @"& _ 
                "family_no)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, closing_month, all_"& _ 
                "income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins_all, al"& _ 
                "l_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, pa"& _ 
                "yment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_all, li_"& _ 
                "ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_"& _ 
                "yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re"& _ 
                "_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_i"& _ 
                "ns_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_dame"& _ 
                "ge_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, pa"& _ 
                "yment_alls, all_income_chk, ano_income_chk, child_mar_chk, damage_ins_chk, durable_goods_chk, eme_da"& _ 
                "mage_ins_chk, eme_life_ins_chk, eme_loan_chk, financal_asset_chk, house_chk, life_ins_chk, leisure_c"& _ 
                "hk, loan_chk, oth_income_chk, payment_chk, re_interd_chk, second_life_chk, soc_ins_chk, surpen_fai_c"& _ 
                "hk, tax_chk, tmp_income_chk, real_estate_chk, bus_bene_chk, eme_re_interd_chk, eme_soc_ins_chk, eme_"& _ 
                "tax_chk, eme_tmp_income_chk, eme_ano_income_chk, child_edu_chk FROM fam_pat_tbl WHERE (family_no = @"& _ 
                "family_no) AND (fami_pat_no = @fami_pat_no)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.fam_pat_tblDataTable, ByVal family_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function GetDataBy1(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.fam_pat_tblDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.fam_pat_tblDataTable = New moneyDataSet.fam_pat_tblDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As moneyDataSet.fam_pat_tblDataTable) As Integer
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
    Partial Public Class fam_pat_tbl1TableAdapter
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
            tableMapping.DataSetTable = "fam_pat_tbl1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [fam_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [fam_pat_tbl] ([family_no], [fami_pat_no], [pat_name], [pat_detail], [base_date], [updat"& _ 
                "e_date], [closing_month], [all_income], [all_pay], [insert_date], [fin_all], [real_state_all], [loan"& _ 
                "_all], [li_ins_all], [da_ins_all], [ins_all], [all_inc_all], [oth_inc_all], [disp_inc_all], [re_int_"& _ 
                "all], [tmp_inc_all], [ano_inc_all], [soc_ins_all], [tax_all], [payment_all], [housing_all], [educati"& _ 
                "on_all], [help_all], [durable_goods_all], [lesure_all], [second_life_all], [li_ins_yearall], [da_ins"& _ 
                "_yearall], [ins_yearall], [all_inc_yearall], [oth_inc_yearall], [re_int_yearall], [tmp_inc_yearall],"& _ 
                " [ano_inc_yearall], [soc_ins_yearall], [tax_yearall], [disp_inc_yearall], [eme_re_int_yearall], [eme"& _ 
                "_re_int_all], [eme_tmp_yearall], [eme_tmp_all], [eme_ano_yearall], [eme_ano_all], [eme_soc_ins_yeara"& _ 
                "ll], [eme_soc_ins_all], [eme_tax_yearall], [eme_tax_all], [eme_loan_all], [eme_life_ins_yearall], [e"& _ 
                "me_life_ins_all], [eme_damege_ins_yearall], [eme_damega_ins_all], [eme_disp_yearall], [eme_disp_all]"& _ 
                ", [eme_ins_yearall], [eme_ins_all], [payment_alls]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, "& _ 
                "@p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25,"& _ 
                " @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p4"& _ 
                "2, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @"& _ 
                "p59, @p60, @p61, @p62);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_d"& _ 
                "ate, closing_month, all_income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all,"& _ 
                " da_ins_all, ins_all, all_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, "& _ 
                "soc_ins_all, tax_all, payment_all, housing_all, education_all, help_all, durable_goods_all, lesure_a"& _ 
                "ll, second_life_all, li_ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, "& _ 
                "re_int_yearall, tmp_inc_yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, em"& _ 
                "e_re_int_yearall, eme_re_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_so"& _ 
                "c_ins_yearall, eme_soc_ins_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, em"& _ 
                "e_life_ins_all, eme_damege_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_"& _ 
                "yearall, eme_ins_all, payment_alls FROM fam_pat_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.InsertCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.InsertCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [fam_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [pat_name] = @p3, [pat_detail] = @p"& _ 
                "4, [base_date] = @p5, [update_date] = @p6, [closing_month] = @p7, [all_income] = @p8, [all_pay] = @p"& _ 
                "9, [insert_date] = @p10, [fin_all] = @p11, [real_state_all] = @p12, [loan_all] = @p13, [li_ins_all] "& _ 
                "= @p14, [da_ins_all] = @p15, [ins_all] = @p16, [all_inc_all] = @p17, [oth_inc_all] = @p18, [disp_inc"& _ 
                "_all] = @p19, [re_int_all] = @p20, [tmp_inc_all] = @p21, [ano_inc_all] = @p22, [soc_ins_all] = @p23,"& _ 
                " [tax_all] = @p24, [payment_all] = @p25, [housing_all] = @p26, [education_all] = @p27, [help_all] = "& _ 
                "@p28, [durable_goods_all] = @p29, [lesure_all] = @p30, [second_life_all] = @p31, [li_ins_yearall] = "& _ 
                "@p32, [da_ins_yearall] = @p33, [ins_yearall] = @p34, [all_inc_yearall] = @p35, [oth_inc_yearall] = @"& _ 
                "p36, [re_int_yearall] = @p37, [tmp_inc_yearall] = @p38, [ano_inc_yearall] = @p39, [soc_ins_yearall] "& _ 
                "= @p40, [tax_yearall] = @p41, [disp_inc_yearall] = @p42, [eme_re_int_yearall] = @p43, [eme_re_int_al"& _ 
                "l] = @p44, [eme_tmp_yearall] = @p45, [eme_tmp_all] = @p46, [eme_ano_yearall] = @p47, [eme_ano_all] ="& _ 
                " @p48, [eme_soc_ins_yearall] = @p49, [eme_soc_ins_all] = @p50, [eme_tax_yearall] = @p51, [eme_tax_al"& _ 
                "l] = @p52, [eme_loan_all] = @p53, [eme_life_ins_yearall] = @p54, [eme_life_ins_all] = @p55, [eme_dam"& _ 
                "ege_ins_yearall] = @p56, [eme_damega_ins_all] = @p57, [eme_disp_yearall] = @p58, [eme_disp_all] = @p"& _ 
                "59, [eme_ins_yearall] = @p60, [eme_ins_all] = @p61, [payment_alls] = @p62 WHERE (([id] = @p63))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.UpdateCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, closing_month, all_"& _ 
                "income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins_all, al"& _ 
                "l_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, pa"& _ 
                "yment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_all, li_"& _ 
                "ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_"& _ 
                "yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re"& _ 
                "_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_i"& _ 
                "ns_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_dame"& _ 
                "ge_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, pa"& _ 
                "yment_alls FROM fam_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE fam_pat_tbl SET update_date = @update_date WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@update_date", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.fam_pat_tbl1DataTable, ByVal family_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function update_date_up(ByVal update_date As String, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (update_date Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(update_date,String)
            End If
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
    Partial Public Class fam_pat_tbl2TableAdapter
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
            tableMapping.DataSetTable = "fam_pat_tbl2"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [fam_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [fam_pat_tbl] ([family_no], [fami_pat_no], [pat_name], [pat_detail], [base_date], [updat"& _ 
                "e_date], [closing_month], [all_income], [all_pay], [insert_date], [fin_all], [real_state_all], [loan"& _ 
                "_all], [li_ins_all], [da_ins_all], [ins_all], [all_inc_all], [oth_inc_all], [disp_inc_all], [re_int_"& _ 
                "all], [tmp_inc_all], [ano_inc_all], [soc_ins_all], [tax_all], [payment_all], [housing_all], [educati"& _ 
                "on_all], [help_all], [durable_goods_all], [lesure_all], [second_life_all], [li_ins_yearall], [da_ins"& _ 
                "_yearall], [ins_yearall], [all_inc_yearall], [oth_inc_yearall], [re_int_yearall], [tmp_inc_yearall],"& _ 
                " [ano_inc_yearall], [soc_ins_yearall], [tax_yearall], [disp_inc_yearall], [eme_re_int_yearall], [eme"& _ 
                "_re_int_all], [eme_tmp_yearall], [eme_tmp_all], [eme_ano_yearall], [eme_ano_all], [eme_soc_ins_yeara"& _ 
                "ll], [eme_soc_ins_all], [eme_tax_yearall], [eme_tax_all], [eme_loan_all], [eme_life_ins_yearall], [e"& _ 
                "me_life_ins_all], [eme_damege_ins_yearall], [eme_damega_ins_all], [eme_disp_yearall], [eme_disp_all]"& _ 
                ", [eme_ins_yearall], [eme_ins_all], [payment_alls]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, "& _ 
                "@p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25,"& _ 
                " @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p4"& _ 
                "2, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @"& _ 
                "p59, @p60, @p61, @p62);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_d"& _ 
                "ate, closing_month, all_income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all,"& _ 
                " da_ins_all, ins_all, all_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, "& _ 
                "soc_ins_all, tax_all, payment_all, housing_all, education_all, help_all, durable_goods_all, lesure_a"& _ 
                "ll, second_life_all, li_ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, "& _ 
                "re_int_yearall, tmp_inc_yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, em"& _ 
                "e_re_int_yearall, eme_re_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_so"& _ 
                "c_ins_yearall, eme_soc_ins_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, em"& _ 
                "e_life_ins_all, eme_damege_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_"& _ 
                "yearall, eme_ins_all, payment_alls FROM fam_pat_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.InsertCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.InsertCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [fam_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [pat_name] = @p3, [pat_detail] = @p"& _ 
                "4, [base_date] = @p5, [update_date] = @p6, [closing_month] = @p7, [all_income] = @p8, [all_pay] = @p"& _ 
                "9, [insert_date] = @p10, [fin_all] = @p11, [real_state_all] = @p12, [loan_all] = @p13, [li_ins_all] "& _ 
                "= @p14, [da_ins_all] = @p15, [ins_all] = @p16, [all_inc_all] = @p17, [oth_inc_all] = @p18, [disp_inc"& _ 
                "_all] = @p19, [re_int_all] = @p20, [tmp_inc_all] = @p21, [ano_inc_all] = @p22, [soc_ins_all] = @p23,"& _ 
                " [tax_all] = @p24, [payment_all] = @p25, [housing_all] = @p26, [education_all] = @p27, [help_all] = "& _ 
                "@p28, [durable_goods_all] = @p29, [lesure_all] = @p30, [second_life_all] = @p31, [li_ins_yearall] = "& _ 
                "@p32, [da_ins_yearall] = @p33, [ins_yearall] = @p34, [all_inc_yearall] = @p35, [oth_inc_yearall] = @"& _ 
                "p36, [re_int_yearall] = @p37, [tmp_inc_yearall] = @p38, [ano_inc_yearall] = @p39, [soc_ins_yearall] "& _ 
                "= @p40, [tax_yearall] = @p41, [disp_inc_yearall] = @p42, [eme_re_int_yearall] = @p43, [eme_re_int_al"& _ 
                "l] = @p44, [eme_tmp_yearall] = @p45, [eme_tmp_all] = @p46, [eme_ano_yearall] = @p47, [eme_ano_all] ="& _ 
                " @p48, [eme_soc_ins_yearall] = @p49, [eme_soc_ins_all] = @p50, [eme_tax_yearall] = @p51, [eme_tax_al"& _ 
                "l] = @p52, [eme_loan_all] = @p53, [eme_life_ins_yearall] = @p54, [eme_life_ins_all] = @p55, [eme_dam"& _ 
                "ege_ins_yearall] = @p56, [eme_damega_ins_all] = @p57, [eme_disp_yearall] = @p58, [eme_disp_all] = @p"& _ 
                "59, [eme_ins_yearall] = @p60, [eme_ins_all] = @p61, [payment_alls] = @p62 WHERE (([id] = @p63))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.UpdateCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, closing_month, all_"& _ 
                "income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins_all, al"& _ 
                "l_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, pa"& _ 
                "yment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_all, li_"& _ 
                "ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_"& _ 
                "yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re"& _ 
                "_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_i"& _ 
                "ns_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_dame"& _ 
                "ge_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, pa"& _ 
                "yment_alls FROM fam_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = 2)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE fam_pat_tbl SET update_date = @update_date WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@update_date", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.fam_pat_tbl2DataTable, ByVal family_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function update_date_up(ByVal update_date As String, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (update_date Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(update_date,String)
            End If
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
    Partial Public Class fam_pat_tbl3TableAdapter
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
            tableMapping.DataSetTable = "fam_pat_tbl3"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [fam_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [fam_pat_tbl] ([family_no], [fami_pat_no], [pat_name], [pat_detail], [base_date], [updat"& _ 
                "e_date], [closing_month], [all_income], [all_pay], [insert_date], [fin_all], [real_state_all], [loan"& _ 
                "_all], [li_ins_all], [da_ins_all], [ins_all], [all_inc_all], [oth_inc_all], [disp_inc_all], [re_int_"& _ 
                "all], [tmp_inc_all], [ano_inc_all], [soc_ins_all], [tax_all], [payment_all], [housing_all], [educati"& _ 
                "on_all], [help_all], [durable_goods_all], [lesure_all], [second_life_all], [li_ins_yearall], [da_ins"& _ 
                "_yearall], [ins_yearall], [all_inc_yearall], [oth_inc_yearall], [re_int_yearall], [tmp_inc_yearall],"& _ 
                " [ano_inc_yearall], [soc_ins_yearall], [tax_yearall], [disp_inc_yearall], [eme_re_int_yearall], [eme"& _ 
                "_re_int_all], [eme_tmp_yearall], [eme_tmp_all], [eme_ano_yearall], [eme_ano_all], [eme_soc_ins_yeara"& _ 
                "ll], [eme_soc_ins_all], [eme_tax_yearall], [eme_tax_all], [eme_loan_all], [eme_life_ins_yearall], [e"& _ 
                "me_life_ins_all], [eme_damege_ins_yearall], [eme_damega_ins_all], [eme_disp_yearall], [eme_disp_all]"& _ 
                ", [eme_ins_yearall], [eme_ins_all], [payment_alls]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, "& _ 
                "@p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25,"& _ 
                " @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p4"& _ 
                "2, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @"& _ 
                "p59, @p60, @p61, @p62);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_d"& _ 
                "ate, closing_month, all_income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all,"& _ 
                " da_ins_all, ins_all, all_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, "& _ 
                "soc_ins_all, tax_all, payment_all, housing_all, education_all, help_all, durable_goods_all, lesure_a"& _ 
                "ll, second_life_all, li_ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, "& _ 
                "re_int_yearall, tmp_inc_yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, em"& _ 
                "e_re_int_yearall, eme_re_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_so"& _ 
                "c_ins_yearall, eme_soc_ins_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, em"& _ 
                "e_life_ins_all, eme_damege_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_"& _ 
                "yearall, eme_ins_all, payment_alls FROM fam_pat_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.InsertCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.InsertCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [fam_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [pat_name] = @p3, [pat_detail] = @p"& _ 
                "4, [base_date] = @p5, [update_date] = @p6, [closing_month] = @p7, [all_income] = @p8, [all_pay] = @p"& _ 
                "9, [insert_date] = @p10, [fin_all] = @p11, [real_state_all] = @p12, [loan_all] = @p13, [li_ins_all] "& _ 
                "= @p14, [da_ins_all] = @p15, [ins_all] = @p16, [all_inc_all] = @p17, [oth_inc_all] = @p18, [disp_inc"& _ 
                "_all] = @p19, [re_int_all] = @p20, [tmp_inc_all] = @p21, [ano_inc_all] = @p22, [soc_ins_all] = @p23,"& _ 
                " [tax_all] = @p24, [payment_all] = @p25, [housing_all] = @p26, [education_all] = @p27, [help_all] = "& _ 
                "@p28, [durable_goods_all] = @p29, [lesure_all] = @p30, [second_life_all] = @p31, [li_ins_yearall] = "& _ 
                "@p32, [da_ins_yearall] = @p33, [ins_yearall] = @p34, [all_inc_yearall] = @p35, [oth_inc_yearall] = @"& _ 
                "p36, [re_int_yearall] = @p37, [tmp_inc_yearall] = @p38, [ano_inc_yearall] = @p39, [soc_ins_yearall] "& _ 
                "= @p40, [tax_yearall] = @p41, [disp_inc_yearall] = @p42, [eme_re_int_yearall] = @p43, [eme_re_int_al"& _ 
                "l] = @p44, [eme_tmp_yearall] = @p45, [eme_tmp_all] = @p46, [eme_ano_yearall] = @p47, [eme_ano_all] ="& _ 
                " @p48, [eme_soc_ins_yearall] = @p49, [eme_soc_ins_all] = @p50, [eme_tax_yearall] = @p51, [eme_tax_al"& _ 
                "l] = @p52, [eme_loan_all] = @p53, [eme_life_ins_yearall] = @p54, [eme_life_ins_all] = @p55, [eme_dam"& _ 
                "ege_ins_yearall] = @p56, [eme_damega_ins_all] = @p57, [eme_disp_yearall] = @p58, [eme_disp_all] = @p"& _ 
                "59, [eme_ins_yearall] = @p60, [eme_ins_all] = @p61, [payment_alls] = @p62 WHERE (([id] = @p63))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.UpdateCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, closing_month, all_"& _ 
                "income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins_all, al"& _ 
                "l_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, pa"& _ 
                "yment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_all, li_"& _ 
                "ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_"& _ 
                "yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re"& _ 
                "_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_i"& _ 
                "ns_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_dame"& _ 
                "ge_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, pa"& _ 
                "yment_alls FROM fam_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = 3)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE fam_pat_tbl SET update_date = @update_date WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@update_date", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.fam_pat_tbl3DataTable, ByVal family_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function update_date_up(ByVal update_date As String, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (update_date Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(update_date,String)
            End If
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
    Partial Public Class fam_pat_tbl4TableAdapter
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
            tableMapping.DataSetTable = "fam_pat_tbl4"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [fam_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [fam_pat_tbl] ([family_no], [fami_pat_no], [pat_name], [pat_detail], [base_date], [updat"& _ 
                "e_date], [closing_month], [all_income], [all_pay], [insert_date], [fin_all], [real_state_all], [loan"& _ 
                "_all], [li_ins_all], [da_ins_all], [ins_all], [all_inc_all], [oth_inc_all], [disp_inc_all], [re_int_"& _ 
                "all], [tmp_inc_all], [ano_inc_all], [soc_ins_all], [tax_all], [payment_all], [housing_all], [educati"& _ 
                "on_all], [help_all], [durable_goods_all], [lesure_all], [second_life_all], [li_ins_yearall], [da_ins"& _ 
                "_yearall], [ins_yearall], [all_inc_yearall], [oth_inc_yearall], [re_int_yearall], [tmp_inc_yearall],"& _ 
                " [ano_inc_yearall], [soc_ins_yearall], [tax_yearall], [disp_inc_yearall], [eme_re_int_yearall], [eme"& _ 
                "_re_int_all], [eme_tmp_yearall], [eme_tmp_all], [eme_ano_yearall], [eme_ano_all], [eme_soc_ins_yeara"& _ 
                "ll], [eme_soc_ins_all], [eme_tax_yearall], [eme_tax_all], [eme_loan_all], [eme_life_ins_yearall], [e"& _ 
                "me_life_ins_all], [eme_damege_ins_yearall], [eme_damega_ins_all], [eme_disp_yearall], [eme_disp_all]"& _ 
                ", [eme_ins_yearall], [eme_ins_all], [payment_alls]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, "& _ 
                "@p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25,"& _ 
                " @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p4"& _ 
                "2, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @"& _ 
                "p59, @p60, @p61, @p62);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_d"& _ 
                "ate, closing_month, all_income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all,"& _ 
                " da_ins_all, ins_all, all_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, "& _ 
                "soc_ins_all, tax_all, payment_all, housing_all, education_all, help_all, durable_goods_all, lesure_a"& _ 
                "ll, second_life_all, li_ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, "& _ 
                "re_int_yearall, tmp_inc_yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, em"& _ 
                "e_re_int_yearall, eme_re_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_so"& _ 
                "c_ins_yearall, eme_soc_ins_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, em"& _ 
                "e_life_ins_all, eme_damege_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_"& _ 
                "yearall, eme_ins_all, payment_alls FROM fam_pat_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.InsertCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.InsertCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [fam_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [pat_name] = @p3, [pat_detail] = @p"& _ 
                "4, [base_date] = @p5, [update_date] = @p6, [closing_month] = @p7, [all_income] = @p8, [all_pay] = @p"& _ 
                "9, [insert_date] = @p10, [fin_all] = @p11, [real_state_all] = @p12, [loan_all] = @p13, [li_ins_all] "& _ 
                "= @p14, [da_ins_all] = @p15, [ins_all] = @p16, [all_inc_all] = @p17, [oth_inc_all] = @p18, [disp_inc"& _ 
                "_all] = @p19, [re_int_all] = @p20, [tmp_inc_all] = @p21, [ano_inc_all] = @p22, [soc_ins_all] = @p23,"& _ 
                " [tax_all] = @p24, [payment_all] = @p25, [housing_all] = @p26, [education_all] = @p27, [help_all] = "& _ 
                "@p28, [durable_goods_all] = @p29, [lesure_all] = @p30, [second_life_all] = @p31, [li_ins_yearall] = "& _ 
                "@p32, [da_ins_yearall] = @p33, [ins_yearall] = @p34, [all_inc_yearall] = @p35, [oth_inc_yearall] = @"& _ 
                "p36, [re_int_yearall] = @p37, [tmp_inc_yearall] = @p38, [ano_inc_yearall] = @p39, [soc_ins_yearall] "& _ 
                "= @p40, [tax_yearall] = @p41, [disp_inc_yearall] = @p42, [eme_re_int_yearall] = @p43, [eme_re_int_al"& _ 
                "l] = @p44, [eme_tmp_yearall] = @p45, [eme_tmp_all] = @p46, [eme_ano_yearall] = @p47, [eme_ano_all] ="& _ 
                " @p48, [eme_soc_ins_yearall] = @p49, [eme_soc_ins_all] = @p50, [eme_tax_yearall] = @p51, [eme_tax_al"& _ 
                "l] = @p52, [eme_loan_all] = @p53, [eme_life_ins_yearall] = @p54, [eme_life_ins_all] = @p55, [eme_dam"& _ 
                "ege_ins_yearall] = @p56, [eme_damega_ins_all] = @p57, [eme_disp_yearall] = @p58, [eme_disp_all] = @p"& _ 
                "59, [eme_ins_yearall] = @p60, [eme_ins_all] = @p61, [payment_alls] = @p62 WHERE (([id] = @p63))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.UpdateCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, closing_month, all_"& _ 
                "income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins_all, al"& _ 
                "l_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, pa"& _ 
                "yment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_all, li_"& _ 
                "ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_"& _ 
                "yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re"& _ 
                "_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_i"& _ 
                "ns_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_dame"& _ 
                "ge_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, pa"& _ 
                "yment_alls FROM fam_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = 4)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE fam_pat_tbl SET update_date = @update_date WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@update_date", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.fam_pat_tbl4DataTable, ByVal family_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function update_date_up(ByVal update_date As String, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (update_date Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(update_date,String)
            End If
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
    Partial Public Class fam_pat_tbl5TableAdapter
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
            tableMapping.DataSetTable = "fam_pat_tbl5"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [fam_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [fam_pat_tbl] ([family_no], [fami_pat_no], [pat_name], [pat_detail], [base_date], [updat"& _ 
                "e_date], [closing_month], [all_income], [all_pay], [insert_date], [fin_all], [real_state_all], [loan"& _ 
                "_all], [li_ins_all], [da_ins_all], [ins_all], [all_inc_all], [oth_inc_all], [disp_inc_all], [re_int_"& _ 
                "all], [tmp_inc_all], [ano_inc_all], [soc_ins_all], [tax_all], [payment_all], [housing_all], [educati"& _ 
                "on_all], [help_all], [durable_goods_all], [lesure_all], [second_life_all], [li_ins_yearall], [da_ins"& _ 
                "_yearall], [ins_yearall], [all_inc_yearall], [oth_inc_yearall], [re_int_yearall], [tmp_inc_yearall],"& _ 
                " [ano_inc_yearall], [soc_ins_yearall], [tax_yearall], [disp_inc_yearall], [eme_re_int_yearall], [eme"& _ 
                "_re_int_all], [eme_tmp_yearall], [eme_tmp_all], [eme_ano_yearall], [eme_ano_all], [eme_soc_ins_yeara"& _ 
                "ll], [eme_soc_ins_all], [eme_tax_yearall], [eme_tax_all], [eme_loan_all], [eme_life_ins_yearall], [e"& _ 
                "me_life_ins_all], [eme_damege_ins_yearall], [eme_damega_ins_all], [eme_disp_yearall], [eme_disp_all]"& _ 
                ", [eme_ins_yearall], [eme_ins_all], [payment_alls]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, "& _ 
                "@p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25,"& _ 
                " @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p4"& _ 
                "2, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50, @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @"& _ 
                "p59, @p60, @p61, @p62);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_d"& _ 
                "ate, closing_month, all_income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all,"& _ 
                " da_ins_all, ins_all, all_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, "& _ 
                "soc_ins_all, tax_all, payment_all, housing_all, education_all, help_all, durable_goods_all, lesure_a"& _ 
                "ll, second_life_all, li_ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, "& _ 
                "re_int_yearall, tmp_inc_yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, em"& _ 
                "e_re_int_yearall, eme_re_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_so"& _ 
                "c_ins_yearall, eme_soc_ins_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, em"& _ 
                "e_life_ins_all, eme_damege_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_"& _ 
                "yearall, eme_ins_all, payment_alls FROM fam_pat_tbl WHERE (id = last_insert_rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.InsertCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.InsertCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [fam_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [pat_name] = @p3, [pat_detail] = @p"& _ 
                "4, [base_date] = @p5, [update_date] = @p6, [closing_month] = @p7, [all_income] = @p8, [all_pay] = @p"& _ 
                "9, [insert_date] = @p10, [fin_all] = @p11, [real_state_all] = @p12, [loan_all] = @p13, [li_ins_all] "& _ 
                "= @p14, [da_ins_all] = @p15, [ins_all] = @p16, [all_inc_all] = @p17, [oth_inc_all] = @p18, [disp_inc"& _ 
                "_all] = @p19, [re_int_all] = @p20, [tmp_inc_all] = @p21, [ano_inc_all] = @p22, [soc_ins_all] = @p23,"& _ 
                " [tax_all] = @p24, [payment_all] = @p25, [housing_all] = @p26, [education_all] = @p27, [help_all] = "& _ 
                "@p28, [durable_goods_all] = @p29, [lesure_all] = @p30, [second_life_all] = @p31, [li_ins_yearall] = "& _ 
                "@p32, [da_ins_yearall] = @p33, [ins_yearall] = @p34, [all_inc_yearall] = @p35, [oth_inc_yearall] = @"& _ 
                "p36, [re_int_yearall] = @p37, [tmp_inc_yearall] = @p38, [ano_inc_yearall] = @p39, [soc_ins_yearall] "& _ 
                "= @p40, [tax_yearall] = @p41, [disp_inc_yearall] = @p42, [eme_re_int_yearall] = @p43, [eme_re_int_al"& _ 
                "l] = @p44, [eme_tmp_yearall] = @p45, [eme_tmp_all] = @p46, [eme_ano_yearall] = @p47, [eme_ano_all] ="& _ 
                " @p48, [eme_soc_ins_yearall] = @p49, [eme_soc_ins_all] = @p50, [eme_tax_yearall] = @p51, [eme_tax_al"& _ 
                "l] = @p52, [eme_loan_all] = @p53, [eme_life_ins_yearall] = @p54, [eme_life_ins_all] = @p55, [eme_dam"& _ 
                "ege_ins_yearall] = @p56, [eme_damega_ins_all] = @p57, [eme_disp_yearall] = @p58, [eme_disp_all] = @p"& _ 
                "59, [eme_ins_yearall] = @p60, [eme_ins_all] = @p61, [payment_alls] = @p62 WHERE (([id] = @p63))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.UpdateCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, closing_month, all_"& _ 
                "income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins_all, al"& _ 
                "l_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, pa"& _ 
                "yment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_all, li_"& _ 
                "ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_"& _ 
                "yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re"& _ 
                "_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_i"& _ 
                "ns_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_dame"& _ 
                "ge_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, pa"& _ 
                "yment_alls FROM fam_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = 5)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE fam_pat_tbl SET update_date = @update_date WHERE (family_no = @Original_family_no) AND (fami_"& _ 
                "pat_no = @Original_fami_pat_no)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@update_date", Global.System.Data.SqlDbType.NVarChar)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.fam_pat_tbl5DataTable, ByVal family_no As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function update_date_up(ByVal update_date As String, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            If (update_date Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(update_date,String)
            End If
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
    Partial Public Class fam_pat_tbl_f1TableAdapter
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
            tableMapping.DataSetTable = "fam_pat_tbl_f1"
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [fam_pat_tbl] WHERE (([id] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [fam_pat_tbl] ([family_no], [fami_pat_no], [pat_name], [pat_detail], [base_date], [updat"& _ 
                "e_date], [closing_month], [all_income], [all_pay], [insert_date], [fin_all], [real_state_all], [loan"& _ 
                "_all], [li_ins_all], [da_ins_all], [ins_all], [all_inc_all], [oth_inc_all], [disp_inc_all], [re_int_"& _ 
                "all], [tmp_inc_all], [ano_inc_all], [soc_ins_all], [tax_all], [payment_all], [housing_all], [educati"& _ 
                "on_all], [help_all], [durable_goods_all], [lesure_all], [second_life_all], [li_ins_yearall], [da_ins"& _ 
                "_yearall], [ins_yearall], [all_inc_yearall], [oth_inc_yearall], [re_int_yearall], [tmp_inc_yearall],"& _ 
                " [ano_inc_yearall], [soc_ins_yearall], [tax_yearall], [disp_inc_yearall], [eme_re_int_yearall], [eme"& _ 
                "_re_int_all], [eme_tmp_yearall], [eme_tmp_all], [eme_ano_yearall], [eme_ano_all], [eme_soc_ins_yeara"& _ 
                "ll], [eme_soc_ins_all], [eme_tax_yearall], [eme_tax_all], [eme_loan_all], [eme_life_ins_yearall], [e"& _ 
                "me_life_ins_all], [eme_damege_ins_yearall], [eme_damega_ins_all], [eme_disp_yearall], [eme_disp_all]"& _ 
                ", [eme_ins_yearall], [eme_ins_all], [payment_alls], [bus_bene_chk], [eme_re_interd_chk], [eme_soc_in"& _ 
                "s_chk], [eme_tax_chk], [eme_tmp_income_chk], [eme_ano_income_chk], [all_income_chk], [ano_income_chk"& _ 
                "], [child_mar_chk], [damage_ins_chk], [durable_goods_chk], [eme_life_ins_chk], [eme_damage_ins_chk],"& _ 
                " [eme_loan_chk], [financal_asset_chk], [house_chk], [leisure_chk], [life_ins_chk], [loan_chk], [oth_"& _ 
                "income_chk], [payment_chk], [re_interd_chk], [second_life_chk], [soc_ins_chk], [surpen_fai_chk], [ta"& _ 
                "x_chk], [tmp_income_chk], [real_estate_chk], [child_edu_chk], [second_life_f_all], [cash_move_r_all]"& _ 
                ") VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p1"& _ 
                "7, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28, @p29, @p30, @p31, @p32, @p33, @"& _ 
                "p34, @p35, @p36, @p37, @p38, @p39, @p40, @p41, @p42, @p43, @p44, @p45, @p46, @p47, @p48, @p49, @p50,"& _ 
                " @p51, @p52, @p53, @p54, @p55, @p56, @p57, @p58, @p59, @p60, @p61, @p62, @p63, @p64, @p65, @p66, @p6"& _ 
                "7, @p68, @p69, @p70, @p71, @p72, @p73, @p74, @p75, @p76, @p77, @p78, @p79, @p80, @p81, @p82, @p83, @"& _ 
                "p84, @p85, @p86, @p87, @p88, @p89, @p90, @p91, @p92, @p93);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, family_no, fami_pat_no, pat_n"& _ 
                "ame, pat_detail, base_date, update_date, closing_month, all_income, all_pay, insert_date, fin_all, r"& _ 
                "eal_state_all, loan_all, li_ins_all, da_ins_all, ins_all, all_inc_all, oth_inc_all, disp_inc_all, re"& _ 
                "_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, payment_all, housing_all, education_all, h"& _ 
                "elp_all, durable_goods_all, lesure_all, second_life_all, li_ins_yearall, da_ins_yearall, ins_yearall"& _ 
                ", all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_yearall, ano_inc_yearall, soc_ins_yearal"& _ 
                "l, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re_int_all, eme_tmp_yearall, eme_tmp_all, "& _ 
                "eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_ins_all, eme_tax_yearall, eme_tax_all, em"& _ 
                "e_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_damege_ins_yearall, eme_damega_ins_all, eme_"& _ 
                "disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, payment_alls, bus_bene_chk, eme_re_interd_"& _ 
                "chk, eme_soc_ins_chk, eme_tax_chk, eme_tmp_income_chk, eme_ano_income_chk, all_income_chk, ano_incom"& _ 
                "e_chk, child_mar_chk, damage_ins_chk, durable_goods_chk, eme_life_ins_chk, eme_damage_ins_chk, eme_l"& _ 
                "oan_chk, financal_asset_chk, house_chk, leisure_chk, life_ins_chk, loan_chk, oth_income_chk, payment"& _ 
                "_chk, re_interd_chk, second_life_chk, soc_ins_chk, surpen_fai_chk, tax_chk, tmp_income_chk, real_est"& _ 
                "ate_chk, child_edu_chk, second_life_f_all, cash_move_r_all FROM fam_pat_tbl WHERE (id = last_insert_"& _ 
                "rowid())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.InsertCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.InsertCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.InsertCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.InsertCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.InsertCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.InsertCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.InsertCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.InsertCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.InsertCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.InsertCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.InsertCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.InsertCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.InsertCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.InsertCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.InsertCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.InsertCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.InsertCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.InsertCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.InsertCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.InsertCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.InsertCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.InsertCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.InsertCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.InsertCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.InsertCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.InsertCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.InsertCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.InsertCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Bit).SourceColumn = "bus_bene_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p64", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_re_interd_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p65", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_soc_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p66", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_tax_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p67", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_tmp_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p68", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_ano_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p69", Global.System.Data.SqlDbType.Bit).SourceColumn = "all_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p70", Global.System.Data.SqlDbType.Bit).SourceColumn = "ano_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p71", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p72", Global.System.Data.SqlDbType.Bit).SourceColumn = "damage_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p73", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p74", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_life_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p75", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_damage_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p76", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_loan_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p77", Global.System.Data.SqlDbType.Bit).SourceColumn = "financal_asset_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p78", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p79", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p80", Global.System.Data.SqlDbType.Bit).SourceColumn = "life_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p81", Global.System.Data.SqlDbType.Bit).SourceColumn = "loan_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p82", Global.System.Data.SqlDbType.Bit).SourceColumn = "oth_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p83", Global.System.Data.SqlDbType.Bit).SourceColumn = "payment_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p84", Global.System.Data.SqlDbType.Bit).SourceColumn = "re_interd_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p85", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p86", Global.System.Data.SqlDbType.Bit).SourceColumn = "soc_ins_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p87", Global.System.Data.SqlDbType.Bit).SourceColumn = "surpen_fai_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p88", Global.System.Data.SqlDbType.Bit).SourceColumn = "tax_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p89", Global.System.Data.SqlDbType.Bit).SourceColumn = "tmp_income_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p90", Global.System.Data.SqlDbType.Bit).SourceColumn = "real_estate_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p91", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.InsertCommand.Parameters.Add("@p92", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_f_all"
            Me._adapter.InsertCommand.Parameters.Add("@p93", Global.System.Data.SqlDbType.Int).SourceColumn = "cash_move_r_all"
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [fam_pat_tbl] SET [family_no] = @p1, [fami_pat_no] = @p2, [pat_name] = @p3, [pat_detail] = @p"& _ 
                "4, [base_date] = @p5, [update_date] = @p6, [closing_month] = @p7, [all_income] = @p8, [all_pay] = @p"& _ 
                "9, [insert_date] = @p10, [fin_all] = @p11, [real_state_all] = @p12, [loan_all] = @p13, [li_ins_all] "& _ 
                "= @p14, [da_ins_all] = @p15, [ins_all] = @p16, [all_inc_all] = @p17, [oth_inc_all] = @p18, [disp_inc"& _ 
                "_all] = @p19, [re_int_all] = @p20, [tmp_inc_all] = @p21, [ano_inc_all] = @p22, [soc_ins_all] = @p23,"& _ 
                " [tax_all] = @p24, [payment_all] = @p25, [housing_all] = @p26, [education_all] = @p27, [help_all] = "& _ 
                "@p28, [durable_goods_all] = @p29, [lesure_all] = @p30, [second_life_all] = @p31, [li_ins_yearall] = "& _ 
                "@p32, [da_ins_yearall] = @p33, [ins_yearall] = @p34, [all_inc_yearall] = @p35, [oth_inc_yearall] = @"& _ 
                "p36, [re_int_yearall] = @p37, [tmp_inc_yearall] = @p38, [ano_inc_yearall] = @p39, [soc_ins_yearall] "& _ 
                "= @p40, [tax_yearall] = @p41, [disp_inc_yearall] = @p42, [eme_re_int_yearall] = @p43, [eme_re_int_al"& _ 
                "l] = @p44, [eme_tmp_yearall] = @p45, [eme_tmp_all] = @p46, [eme_ano_yearall] = @p47, [eme_ano_all] ="& _ 
                " @p48, [eme_soc_ins_yearall] = @p49, [eme_soc_ins_all] = @p50, [eme_tax_yearall] = @p51, [eme_tax_al"& _ 
                "l] = @p52, [eme_loan_all] = @p53, [eme_life_ins_yearall] = @p54, [eme_life_ins_all] = @p55, [eme_dam"& _ 
                "ege_ins_yearall] = @p56, [eme_damega_ins_all] = @p57, [eme_disp_yearall] = @p58, [eme_disp_all] = @p"& _ 
                "59, [eme_ins_yearall] = @p60, [eme_ins_all] = @p61, [payment_alls] = @p62, [bus_bene_chk] = @p63, [e"& _ 
                "me_re_interd_chk] = @p64, [eme_soc_ins_chk] = @p65, [eme_tax_chk] = @p66, [eme_tmp_income_chk] = @p6"& _ 
                "7, [eme_ano_income_chk] = @p68, [all_income_chk] = @p69, [ano_income_chk] = @p70, [child_mar_chk] = "& _ 
                "@p71, [damage_ins_chk] = @p72, [durable_goods_chk] = @p73, [eme_life_ins_chk] = @p74, [eme_damage_in"& _ 
                "s_chk] = @p75, [eme_loan_chk] = @p76, [financal_asset_chk] = @p77, [house_chk] = @p78, [leisure_chk]"& _ 
                " = @p79, [life_ins_chk] = @p80, [loan_chk] = @p81, [oth_income_chk] = @p82, [payment_chk] = @p83, [r"& _ 
                "e_interd_chk] = @p84, [second_life_chk] = @p85, [soc_ins_chk] = @p86, [surpen_fai_chk] = @p87, [tax_"& _ 
                "chk] = @p88, [tmp_income_chk] = @p89, [real_estate_chk] = @p90, [child_edu_chk] = @p91, [second_life"& _ 
                "_f_all] = @p92, [cash_move_r_all] = @p93 WHERE (([id] = @p94))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add("@p1", Global.System.Data.SqlDbType.Int).SourceColumn = "family_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p2", Global.System.Data.SqlDbType.Int).SourceColumn = "fami_pat_no"
            Me._adapter.UpdateCommand.Parameters.Add("@p3", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_name"
            Me._adapter.UpdateCommand.Parameters.Add("@p4", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "pat_detail"
            Me._adapter.UpdateCommand.Parameters.Add("@p5", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "base_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p6", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "update_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p7", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "closing_month"
            Me._adapter.UpdateCommand.Parameters.Add("@p8", Global.System.Data.SqlDbType.Int).SourceColumn = "all_income"
            Me._adapter.UpdateCommand.Parameters.Add("@p9", Global.System.Data.SqlDbType.Int).SourceColumn = "all_pay"
            Me._adapter.UpdateCommand.Parameters.Add("@p10", Global.System.Data.SqlDbType.NVarChar).SourceColumn = "insert_date"
            Me._adapter.UpdateCommand.Parameters.Add("@p11", Global.System.Data.SqlDbType.Int).SourceColumn = "fin_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p12", Global.System.Data.SqlDbType.Int).SourceColumn = "real_state_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p13", Global.System.Data.SqlDbType.Int).SourceColumn = "loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p14", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p15", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p16", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p17", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p18", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p19", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p20", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p21", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p22", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p23", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p24", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p25", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p26", Global.System.Data.SqlDbType.Int).SourceColumn = "housing_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p27", Global.System.Data.SqlDbType.Int).SourceColumn = "education_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p28", Global.System.Data.SqlDbType.Int).SourceColumn = "help_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p29", Global.System.Data.SqlDbType.Int).SourceColumn = "durable_goods_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p30", Global.System.Data.SqlDbType.Int).SourceColumn = "lesure_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p31", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p32", Global.System.Data.SqlDbType.Decimal).SourceColumn = "li_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p33", Global.System.Data.SqlDbType.Decimal).SourceColumn = "da_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p34", Global.System.Data.SqlDbType.Decimal).SourceColumn = "ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p35", Global.System.Data.SqlDbType.Int).SourceColumn = "all_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p36", Global.System.Data.SqlDbType.Int).SourceColumn = "oth_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p37", Global.System.Data.SqlDbType.Int).SourceColumn = "re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p38", Global.System.Data.SqlDbType.Int).SourceColumn = "tmp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p39", Global.System.Data.SqlDbType.Int).SourceColumn = "ano_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p40", Global.System.Data.SqlDbType.Int).SourceColumn = "soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p41", Global.System.Data.SqlDbType.Int).SourceColumn = "tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p42", Global.System.Data.SqlDbType.Int).SourceColumn = "disp_inc_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p43", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p44", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_re_int_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p45", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p46", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tmp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p47", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p48", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_ano_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p49", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p50", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_soc_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p51", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p52", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_tax_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p53", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_loan_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p54", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p55", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_life_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p56", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damege_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p57", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_damega_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p58", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p59", Global.System.Data.SqlDbType.Int).SourceColumn = "eme_disp_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p60", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_yearall"
            Me._adapter.UpdateCommand.Parameters.Add("@p61", Global.System.Data.SqlDbType.Decimal).SourceColumn = "eme_ins_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p62", Global.System.Data.SqlDbType.Int).SourceColumn = "payment_alls"
            Me._adapter.UpdateCommand.Parameters.Add("@p63", Global.System.Data.SqlDbType.Bit).SourceColumn = "bus_bene_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p64", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_re_interd_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p65", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_soc_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p66", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_tax_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p67", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_tmp_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p68", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_ano_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p69", Global.System.Data.SqlDbType.Bit).SourceColumn = "all_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p70", Global.System.Data.SqlDbType.Bit).SourceColumn = "ano_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p71", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_mar_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p72", Global.System.Data.SqlDbType.Bit).SourceColumn = "damage_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p73", Global.System.Data.SqlDbType.Bit).SourceColumn = "durable_goods_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p74", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_life_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p75", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_damage_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p76", Global.System.Data.SqlDbType.Bit).SourceColumn = "eme_loan_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p77", Global.System.Data.SqlDbType.Bit).SourceColumn = "financal_asset_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p78", Global.System.Data.SqlDbType.Bit).SourceColumn = "house_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p79", Global.System.Data.SqlDbType.Bit).SourceColumn = "leisure_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p80", Global.System.Data.SqlDbType.Bit).SourceColumn = "life_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p81", Global.System.Data.SqlDbType.Bit).SourceColumn = "loan_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p82", Global.System.Data.SqlDbType.Bit).SourceColumn = "oth_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p83", Global.System.Data.SqlDbType.Bit).SourceColumn = "payment_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p84", Global.System.Data.SqlDbType.Bit).SourceColumn = "re_interd_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p85", Global.System.Data.SqlDbType.Bit).SourceColumn = "second_life_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p86", Global.System.Data.SqlDbType.Bit).SourceColumn = "soc_ins_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p87", Global.System.Data.SqlDbType.Bit).SourceColumn = "surpen_fai_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p88", Global.System.Data.SqlDbType.Bit).SourceColumn = "tax_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p89", Global.System.Data.SqlDbType.Bit).SourceColumn = "tmp_income_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p90", Global.System.Data.SqlDbType.Bit).SourceColumn = "real_estate_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p91", Global.System.Data.SqlDbType.Bit).SourceColumn = "child_edu_chk"
            Me._adapter.UpdateCommand.Parameters.Add("@p92", Global.System.Data.SqlDbType.Int).SourceColumn = "second_life_f_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p93", Global.System.Data.SqlDbType.Int).SourceColumn = "cash_move_r_all"
            Me._adapter.UpdateCommand.Parameters.Add("@p94", Global.System.Data.SqlDbType.Int).SourceColumn = "id"
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.MONEY_BALANCE_PLANNING.My.MySettings.Default.moneyConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(12) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT id, family_no, fami_pat_no, pat_name, pat_detail, base_date, update_date, (SELECT closing_month FROM family_tbl WHERE family_tbl.family_no = fam_pat_tbl.family_no) AS closing_month, all_"& _ 
                "income, all_pay, insert_date, fin_all, real_state_all, loan_all, li_ins_all, da_ins_all, ins_all, al"& _ 
                "l_inc_all, oth_inc_all, disp_inc_all, re_int_all, tmp_inc_all, ano_inc_all, soc_ins_all, tax_all, pa"& _ 
                "yment_all, housing_all, education_all, help_all, durable_goods_all, lesure_all, second_life_all, li_"& _ 
                "ins_yearall, da_ins_yearall, ins_yearall, all_inc_yearall, oth_inc_yearall, re_int_yearall, tmp_inc_"& _ 
                "yearall, ano_inc_yearall, soc_ins_yearall, tax_yearall, disp_inc_yearall, eme_re_int_yearall, eme_re"& _ 
                "_int_all, eme_tmp_yearall, eme_tmp_all, eme_ano_yearall, eme_ano_all, eme_soc_ins_yearall, eme_soc_i"& _ 
                "ns_all, eme_tax_yearall, eme_tax_all, eme_loan_all, eme_life_ins_yearall, eme_life_ins_all, eme_dame"& _ 
                "ge_ins_yearall, eme_damega_ins_all, eme_disp_yearall, eme_disp_all, eme_ins_yearall, eme_ins_all, pa"& _ 
                "yment_alls, bus_bene_chk, eme_re_interd_chk, eme_soc_ins_chk, eme_tax_chk, eme_tmp_income_chk, eme_a"& _ 
                "no_income_chk, all_income_chk, ano_income_chk, child_mar_chk, damage_ins_chk, durable_goods_chk, eme"& _ 
                "_life_ins_chk, eme_damage_ins_chk, eme_loan_chk, financal_asset_chk, house_chk, leisure_chk, life_in"& _ 
                "s_chk, loan_chk, oth_income_chk, payment_chk, re_interd_chk, second_life_chk, soc_ins_chk, surpen_fa"& _ 
                "i_chk, tax_chk, tmp_income_chk, real_estate_chk, child_edu_chk, second_life_f_all, cash_move_r_all F"& _ 
                "ROM fam_pat_tbl WHERE (family_no = @family_no) AND (fami_pat_no = @fami_pat_no)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add("@family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(0).Parameters.Add("@fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE fam_pat_tbl SET all_income = @all_income WHERE (family_no = @Original_family_no) AND (fami_pa"& _ 
                "t_no = @Original_fami_pat_no)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add("@all_income", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(1).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE fam_pat_tbl SET all_pay = @all_pay WHERE (family_no = @Original_family_no) AND (fami_pat_no ="& _ 
                " @Original_fami_pat_no)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add("@all_pay", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(2).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE fam_pat_tbl SET cash_move_r_all = @cash_move_r_all WHERE (family_no = @Original_family_no) AN"& _ 
                "D (fami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add("@cash_move_r_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(3).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE fam_pat_tbl SET disp_inc_yearall = @disp_inc_yearall, disp_inc_all = @disp_inc_all WHERE (fam"& _ 
                "ily_no = @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add("@disp_inc_yearall", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@disp_inc_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(4).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE fam_pat_tbl SET education_all = @education_all WHERE (family_no = @Original_family_no) AND (f"& _ 
                "ami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add("@education_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(5).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE fam_pat_tbl SET eme_damege_ins_yearall = @eme_damege_ins_yearall, eme_damega_ins_all = @eme_d"& _ 
                "amega_ins_all WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add("@eme_damege_ins_yearall", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(6).Parameters.Add("@eme_damega_ins_all", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(6).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(6).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(7) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "UPDATE fam_pat_tbl SET eme_disp_yearall = @eme_disp_yearall, eme_disp_all = @eme_disp_all WHERE (fam"& _ 
                "ily_no = @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add("@eme_disp_yearall", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(7).Parameters.Add("@eme_disp_all", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(7).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(7).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(8) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "UPDATE fam_pat_tbl SET eme_ins_yearall = @eme_ins_yearall, eme_ins_all = @eme_ins_all WHERE (family_"& _ 
                "no = @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add("@eme_ins_yearall", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(8).Parameters.Add("@eme_ins_all", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(8).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(8).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(9) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "UPDATE fam_pat_tbl SET eme_life_ins_yearall = @eme_life_ins_yearall, eme_life_ins_all = @eme_life_in"& _ 
                "s_all WHERE (family_no = @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add("@eme_life_ins_yearall", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@eme_life_ins_all", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(9).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(9).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(10) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "UPDATE fam_pat_tbl SET ins_yearall = @ins_yearall, ins_all = @ins_all WHERE (family_no = @Original_f"& _ 
                "amily_no) AND (fami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add("@ins_yearall", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(10).Parameters.Add("@ins_all", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(10).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(10).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(11) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "UPDATE fam_pat_tbl SET li_ins_yearall = @li_ins_yearall, li_ins_all = @li_ins_all WHERE (family_no ="& _ 
                " @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add("@li_ins_yearall", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(11).Parameters.Add("@li_ins_all", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(11).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(11).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(12) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "UPDATE fam_pat_tbl SET da_ins_yearall = @da_ins_yearall, da_ins_all = @da_ins_all WHERE (family_no ="& _ 
                " @Original_family_no) AND (fami_pat_no = @Original_fami_pat_no)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add("@da_ins_yearall", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(12).Parameters.Add("@da_ins_all", Global.System.Data.SqlDbType.Decimal)
            Me._commandCollection(12).Parameters.Add("@Original_family_no", Global.System.Data.SqlDbType.Int)
            Me._commandCollection(12).Parameters.Add("@Original_fami_pat_no", Global.System.Data.SqlDbType.Int)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As moneyDataSet.fam_pat_tbl_f1DataTable, ByVal family_no As Integer, ByVal fami_pat_no As Integer) As Integer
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
        Public Overloads Overridable Function GetData(ByVal family_no As Integer, ByVal fami_pat_no As Integer) As moneyDataSet.fam_pat_tbl_f1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(family_no,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(fami_pat_no,Integer)
            Dim dataTable As moneyDataSet.fam_pat_tbl_f1DataTable = New moneyDataSet.fam_pat_tbl_f1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Overridable Function all_income_up(ByVal all_income As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(all_income,Integer)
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
        Public Overloads Overridable Function all_pay_up(ByVal all_pay As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(all_pay,Integer)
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
        Public Overloads Overridable Function cash_move_r_all_up(ByVal cash_move_r_all As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(cash_move_r_all,Integer)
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
        Public Overloads Overridable Function disp_inc_all_up(ByVal disp_inc_all As Integer, ByVal disp_inc_yearall As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(disp_inc_yearall,Integer)
            command.Parameters(1).Value = CType(disp_inc_all,Integer)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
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
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(5)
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
        Public Overloads Overridable Function eme_damage_ins_up(ByVal eme_damega_ins_all As Decimal, ByVal eme_damege_ins_yearall As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(6)
            command.Parameters(0).Value = CType(eme_damege_ins_yearall,Decimal)
            command.Parameters(1).Value = CType(eme_damega_ins_all,Decimal)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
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
        Public Overloads Overridable Function eme_disp_all_up(ByVal eme_disp_all As Integer, ByVal eme_disp_yearall As Integer, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = CType(eme_disp_yearall,Integer)
            command.Parameters(1).Value = CType(eme_disp_all,Integer)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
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
        Public Overloads Overridable Function eme_ins_all_up(ByVal eme_ins_all As Decimal, ByVal eme_ins_yearall As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(8)
            command.Parameters(0).Value = CType(eme_ins_yearall,Decimal)
            command.Parameters(1).Value = CType(eme_ins_all,Decimal)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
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
        Public Overloads Overridable Function eme_life_ins_all_up(ByVal eme_life_ins_all As Decimal, ByVal eme_life_ins_yearall As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(9)
            command.Parameters(0).Value = CType(eme_life_ins_yearall,Decimal)
            command.Parameters(1).Value = CType(eme_life_ins_all,Decimal)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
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
        Public Overloads Overridable Function ins_all_up(ByVal ins_all As Decimal, ByVal ins_yearall As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(10)
            command.Parameters(0).Value = CType(ins_yearall,Decimal)
            command.Parameters(1).Value = CType(ins_all,Decimal)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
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
        Public Overloads Overridable Function life_ins_all_up(ByVal li_ins_all As Decimal, ByVal li_ins_yearall As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(11)
            command.Parameters(0).Value = CType(li_ins_yearall,Decimal)
            command.Parameters(1).Value = CType(li_ins_all,Decimal)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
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
        Public Overloads Overridable Function damage_ins_up(ByVal da_ins_all As Decimal, ByVal da_ins_yearall As Decimal, ByVal Original_family_no As Integer, ByVal Original_fami_pat_no As Integer) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = Me.CommandCollection(12)
            command.Parameters(0).Value = CType(da_ins_yearall,Decimal)
            command.Parameters(1).Value = CType(da_ins_all,Decimal)
            command.Parameters(2).Value = CType(Original_family_no,Integer)
            command.Parameters(3).Value = CType(Original_fami_pat_no,Integer)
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
