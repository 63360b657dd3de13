Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class increase_budget_ain_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tableincrease_budget_ain_tbl As increase_budget_ain_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setall_income_up_perNull()
            Me(Me.tableincrease_budget_ain_tbl.all_income_up_perColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class all_incomeyear_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tableall_incomeyear_tbl As all_incomeyear_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableall_incomeyear_tbl = CType(Me.Table,all_incomeyear_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableall_incomeyear_tbl.idColumn),Integer)
            End Get
            Set
                Me(Me.tableall_incomeyear_tbl.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableall_incomeyear_tbl.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'all_incomeyear_tbl' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableall_incomeyear_tbl.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableall_incomeyear_tbl.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'all_incomeyear_tbl' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableall_incomeyear_tbl.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_incomeno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableall_incomeyear_tbl.all_incomenoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'all_incomeyear_tbl' にある列 'all_incomeno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableall_incomeyear_tbl.all_incomenoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_in_type_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableall_incomeyear_tbl.all_in_type_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'all_incomeyear_tbl' にある列 'all_in_type_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableall_incomeyear_tbl.all_in_type_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_ins_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableall_incomeyear_tbl.all_ins_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'all_incomeyear_tbl' にある列 'all_ins_fs_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableall_incomeyear_tbl.all_ins_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableall_incomeyear_tbl.yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'all_incomeyear_tbl' にある列 'year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableall_incomeyear_tbl.yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property values() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableall_incomeyear_tbl.valuesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'all_incomeyear_tbl' にある列 'values' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableall_incomeyear_tbl.valuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tableall_incomeyear_tbl.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tableall_incomeyear_tbl.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableall_incomeyear_tbl.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tableall_incomeyear_tbl.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isall_incomenoNull() As Boolean
            Return Me.IsNull(Me.tableall_incomeyear_tbl.all_incomenoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setall_incomenoNull()
            Me(Me.tableall_incomeyear_tbl.all_incomenoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isall_in_type_noNull() As Boolean
            Return Me.IsNull(Me.tableall_incomeyear_tbl.all_in_type_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setall_in_type_noNull()
            Me(Me.tableall_incomeyear_tbl.all_in_type_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isall_ins_fs_noNull() As Boolean
            Return Me.IsNull(Me.tableall_incomeyear_tbl.all_ins_fs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setall_ins_fs_noNull()
            Me(Me.tableall_incomeyear_tbl.all_ins_fs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsyearNull() As Boolean
            Return Me.IsNull(Me.tableall_incomeyear_tbl.yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetyearNull()
            Me(Me.tableall_incomeyear_tbl.yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvaluesNull() As Boolean
            Return Me.IsNull(Me.tableall_incomeyear_tbl.valuesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvaluesNull()
            Me(Me.tableall_incomeyear_tbl.valuesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class oth_incomeyear_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tableoth_incomeyear_tbl As oth_incomeyear_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableoth_incomeyear_tbl = CType(Me.Table,oth_incomeyear_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableoth_incomeyear_tbl.idColumn),Integer)
            End Get
            Set
                Me(Me.tableoth_incomeyear_tbl.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableoth_incomeyear_tbl.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'oth_incomeyear_tbl' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableoth_incomeyear_tbl.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableoth_incomeyear_tbl.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'oth_incomeyear_tbl' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableoth_incomeyear_tbl.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oth_income_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableoth_incomeyear_tbl.oth_income_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'oth_incomeyear_tbl' にある列 'oth_income_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableoth_incomeyear_tbl.oth_income_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oth_in_type_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableoth_incomeyear_tbl.oth_in_type_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'oth_incomeyear_tbl' にある列 'oth_in_type_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableoth_incomeyear_tbl.oth_in_type_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oth_in_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableoth_incomeyear_tbl.oth_in_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'oth_incomeyear_tbl' にある列 'oth_in_fs_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableoth_incomeyear_tbl.oth_in_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableoth_incomeyear_tbl.yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'oth_incomeyear_tbl' にある列 'year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableoth_incomeyear_tbl.yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property values() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableoth_incomeyear_tbl.valuesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'oth_incomeyear_tbl' にある列 'values' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableoth_incomeyear_tbl.valuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tableoth_incomeyear_tbl.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tableoth_incomeyear_tbl.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableoth_incomeyear_tbl.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tableoth_incomeyear_tbl.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isoth_income_noNull() As Boolean
            Return Me.IsNull(Me.tableoth_incomeyear_tbl.oth_income_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setoth_income_noNull()
            Me(Me.tableoth_incomeyear_tbl.oth_income_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isoth_in_type_noNull() As Boolean
            Return Me.IsNull(Me.tableoth_incomeyear_tbl.oth_in_type_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setoth_in_type_noNull()
            Me(Me.tableoth_incomeyear_tbl.oth_in_type_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isoth_in_fs_noNull() As Boolean
            Return Me.IsNull(Me.tableoth_incomeyear_tbl.oth_in_fs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setoth_in_fs_noNull()
            Me(Me.tableoth_incomeyear_tbl.oth_in_fs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsyearNull() As Boolean
            Return Me.IsNull(Me.tableoth_incomeyear_tbl.yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetyearNull()
            Me(Me.tableoth_incomeyear_tbl.yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsvaluesNull() As Boolean
            Return Me.IsNull(Me.tableoth_incomeyear_tbl.valuesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetvaluesNull()
            Me(Me.tableoth_incomeyear_tbl.valuesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tmp_imcomeyear_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tabletmp_imcomeyear_tbl As tmp_imcomeyear_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletmp_imcomeyear_tbl = CType(Me.Table,tmp_imcomeyear_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tabletmp_imcomeyear_tbl.idColumn),Integer)
            End Get
            Set
                Me(Me.tabletmp_imcomeyear_tbl.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletmp_imcomeyear_tbl.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tmp_imcomeyear_tbl' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletmp_imcomeyear_tbl.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletmp_imcomeyear_tbl.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tmp_imcomeyear_tbl' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletmp_imcomeyear_tbl.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tmp_income_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletmp_imcomeyear_tbl.tmp_income_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tmp_imcomeyear_tbl' にある列 'tmp_income_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletmp_imcomeyear_tbl.tmp_income_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tmp_income_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmp_imcomeyear_tbl.tmp_income_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tmp_imcomeyear_tbl' にある列 'tmp_income_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletmp_imcomeyear_tbl.tmp_income_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tmp_income_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmp_imcomeyear_tbl.tmp_income_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tmp_imcomeyear_tbl' にある列 'tmp_income_fs_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletmp_imcomeyear_tbl.tmp_income_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletmp_imcomeyear_tbl.yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'tmp_imcomeyear_tbl' にある列 'year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tabletmp_imcomeyear_tbl.yearColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
