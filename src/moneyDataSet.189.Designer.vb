Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_mar_tbl1Row
        Inherits Global.System.Data.DataRow
        
        Private tableeme_chi_mar_tbl1 As eme_chi_mar_tbl1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl1.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl1' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl1.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emergency_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl1.emergency_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl1' にある列 'emergency_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl1.emergency_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_mar_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl1.child_mar_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl1' にある列 'child_mar_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl1.child_mar_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_mar_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl1.child_mar_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl1' にある列 'child_mar_fs_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl1.child_mar_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hope_aid_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl1.hope_aid_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl1' にある列 'hope_aid_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl1.hope_aid_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hope_aid_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl1.hope_aid_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl1' にある列 'hope_aid_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl1.hope_aid_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hope_aid_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl1.hope_aid_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl1' にある列 'hope_aid_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl1.hope_aid_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl1.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tableeme_chi_mar_tbl1.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl1.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tableeme_chi_mar_tbl1.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isemergency_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl1.emergency_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setemergency_pat_noNull()
            Me(Me.tableeme_chi_mar_tbl1.emergency_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_mar_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl1.child_mar_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_mar_noNull()
            Me(Me.tableeme_chi_mar_tbl1.child_mar_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_mar_fs_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl1.child_mar_fs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_mar_fs_noNull()
            Me(Me.tableeme_chi_mar_tbl1.child_mar_fs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishope_aid_ageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl1.hope_aid_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethope_aid_ageNull()
            Me(Me.tableeme_chi_mar_tbl1.hope_aid_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishope_aid_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl1.hope_aid_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethope_aid_valNull()
            Me(Me.tableeme_chi_mar_tbl1.hope_aid_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishope_aid_yearNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl1.hope_aid_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethope_aid_yearNull()
            Me(Me.tableeme_chi_mar_tbl1.hope_aid_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class eme_chi_mar_tbl2Row
        Inherits Global.System.Data.DataRow
        
        Private tableeme_chi_mar_tbl2 As eme_chi_mar_tbl2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeme_chi_mar_tbl2 = CType(Me.Table,eme_chi_mar_tbl2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableeme_chi_mar_tbl2.idColumn),Integer)
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl2.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl2.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl2' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl2.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl2.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl2' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl2.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emergency_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl2.emergency_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl2' にある列 'emergency_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl2.emergency_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_mar_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl2.child_mar_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl2' にある列 'child_mar_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl2.child_mar_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_mar_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl2.child_mar_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl2' にある列 'child_mar_fs_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl2.child_mar_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hope_aid_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl2.hope_aid_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl2' にある列 'hope_aid_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl2.hope_aid_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hope_aid_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl2.hope_aid_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl2' にある列 'hope_aid_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl2.hope_aid_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hope_aid_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl2.hope_aid_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl2' にある列 'hope_aid_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl2.hope_aid_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl2.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tableeme_chi_mar_tbl2.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl2.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tableeme_chi_mar_tbl2.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isemergency_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl2.emergency_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setemergency_pat_noNull()
            Me(Me.tableeme_chi_mar_tbl2.emergency_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_mar_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl2.child_mar_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_mar_noNull()
            Me(Me.tableeme_chi_mar_tbl2.child_mar_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_mar_fs_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl2.child_mar_fs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_mar_fs_noNull()
            Me(Me.tableeme_chi_mar_tbl2.child_mar_fs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishope_aid_ageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl2.hope_aid_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethope_aid_ageNull()
            Me(Me.tableeme_chi_mar_tbl2.hope_aid_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishope_aid_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl2.hope_aid_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethope_aid_valNull()
            Me(Me.tableeme_chi_mar_tbl2.hope_aid_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishope_aid_yearNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_mar_tbl2.hope_aid_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethope_aid_yearNull()
            Me(Me.tableeme_chi_mar_tbl2.hope_aid_yearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class eme_chi_mar_tbl3Row
        Inherits Global.System.Data.DataRow
        
        Private tableeme_chi_mar_tbl3 As eme_chi_mar_tbl3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeme_chi_mar_tbl3 = CType(Me.Table,eme_chi_mar_tbl3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableeme_chi_mar_tbl3.idColumn),Integer)
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl3.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl3.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl3' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl3.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl3.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl3' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl3.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emergency_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl3.emergency_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl3' にある列 'emergency_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl3.emergency_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_mar_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_mar_tbl3.child_mar_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_mar_tbl3' にある列 'child_mar_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_mar_tbl3.child_mar_noColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
