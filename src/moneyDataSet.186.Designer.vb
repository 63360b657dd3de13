Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class da_company_mstRow
        Inherits Global.System.Data.DataRow
        
        Private tableda_company_mst As da_company_mstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableda_company_mst = CType(Me.Table,da_company_mstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property da_company_mno() As Long
            Get
                Return CType(Me(Me.tableda_company_mst.da_company_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableda_company_mst.da_company_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property da_company_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableda_company_mst.da_company_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'da_company_mst' にある列 'da_company_name' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableda_company_mst.da_company_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isda_company_nameNull() As Boolean
            Return Me.IsNull(Me.tableda_company_mst.da_company_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setda_company_nameNull()
            Me(Me.tableda_company_mst.da_company_nameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class child_mar_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tablechild_mar_tbl As child_mar_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechild_mar_tbl = CType(Me.Table,child_mar_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablechild_mar_tbl.idColumn),Integer)
            End Get
            Set
                Me(Me.tablechild_mar_tbl.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_mar_tbl.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_mar_tbl' にある列 'family_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tablechild_mar_tbl.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_mar_tbl.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_mar_tbl' にある列 'fami_pat_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tablechild_mar_tbl.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_mar_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_mar_tbl.child_mar_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_mar_tbl' にある列 'child_mar_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tablechild_mar_tbl.child_mar_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_mar_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_mar_tbl.child_mar_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_mar_tbl' にある列 'child_mar_fs_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tablechild_mar_tbl.child_mar_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hope_aid_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_mar_tbl.hope_aid_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_mar_tbl' にある列 'hope_aid_age' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tablechild_mar_tbl.hope_aid_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hope_aid_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_mar_tbl.hope_aid_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_mar_tbl' にある列 'hope_aid_val' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tablechild_mar_tbl.hope_aid_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hope_aid_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_mar_tbl.hope_aid_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_mar_tbl' にある列 'hope_aid_year' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tablechild_mar_tbl.hope_aid_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tablechild_mar_tbl.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tablechild_mar_tbl.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tablechild_mar_tbl.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tablechild_mar_tbl.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_mar_noNull() As Boolean
            Return Me.IsNull(Me.tablechild_mar_tbl.child_mar_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_mar_noNull()
            Me(Me.tablechild_mar_tbl.child_mar_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_mar_fs_noNull() As Boolean
            Return Me.IsNull(Me.tablechild_mar_tbl.child_mar_fs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_mar_fs_noNull()
            Me(Me.tablechild_mar_tbl.child_mar_fs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishope_aid_ageNull() As Boolean
            Return Me.IsNull(Me.tablechild_mar_tbl.hope_aid_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethope_aid_ageNull()
            Me(Me.tablechild_mar_tbl.hope_aid_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishope_aid_valNull() As Boolean
            Return Me.IsNull(Me.tablechild_mar_tbl.hope_aid_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethope_aid_valNull()
            Me(Me.tablechild_mar_tbl.hope_aid_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishope_aid_yearNull() As Boolean
            Return Me.IsNull(Me.tablechild_mar_tbl.hope_aid_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethope_aid_yearNull()
            Me(Me.tablechild_mar_tbl.hope_aid_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class eme_damage_ins_tblsRow
        Inherits Global.System.Data.DataRow
        
        Private tableeme_damage_ins_tbls As eme_damage_ins_tblsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeme_damage_ins_tbls = CType(Me.Table,eme_damage_ins_tblsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableeme_damage_ins_tbls.idColumn),Integer)
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'family_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'fami_pat_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_damage_ins_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.eme_damage_ins_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'eme_damage_ins_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.eme_damage_ins_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property da_company_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.da_company_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'da_company_mno' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.da_company_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property da_type_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.da_type_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'da_type_mno' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.da_type_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cont_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.cont_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'cont_fs_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.cont_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property insure_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.insure_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'insure_fs_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.insure_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property recipi_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.recipi_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'recipi_fs_no' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.recipi_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property da_tax_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.da_tax_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'da_tax_mno' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.da_tax_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cont_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.cont_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'cont_year' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.cont_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cont_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.cont_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'cont_age' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.cont_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property payment_period() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.payment_periodColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'payment_period' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.payment_periodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property security_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.security_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'security_amount' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.security_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property annual_premium() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.annual_premiumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'annual_premium' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.annual_premiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sel_should_sel_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.sel_should_sel_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'sel_should_sel_mno' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.sel_should_sel_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property spo_should_sel_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.spo_should_sel_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'spo_should_sel_mno' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.spo_should_sel_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sel_incap_sel_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.sel_incap_sel_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'sel_incap_sel_mno' の値は DBNull です"& _ 
                            "。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.sel_incap_sel_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property spo_incap_sel_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_damage_ins_tbls.spo_incap_sel_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_damage_ins_tbls' にある列 'spo_incap_sel_mno' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableeme_damage_ins_tbls.spo_incap_sel_mnoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
