Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class emergency_pat_tblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iseducation_allNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.education_allColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Seteducation_allNull()
            Me(Me.tableemergency_pat_tbl.education_allColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishelp_allNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.help_allColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethelp_allNull()
            Me(Me.tableemergency_pat_tbl.help_allColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdurable_goods_allNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.durable_goods_allColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdurable_goods_allNull()
            Me(Me.tableemergency_pat_tbl.durable_goods_allColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isleisure_allNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.leisure_allColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setleisure_allNull()
            Me(Me.tableemergency_pat_tbl.leisure_allColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscare_allNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.care_allColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcare_allNull()
            Me(Me.tableemergency_pat_tbl.care_allColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarrd_found_c1_chkNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.arrd_found_c1_chkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarrd_found_c1_chkNull()
            Me(Me.tableemergency_pat_tbl.arrd_found_c1_chkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarrd_found_c2_chkNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.arrd_found_c2_chkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarrd_found_c2_chkNull()
            Me(Me.tableemergency_pat_tbl.arrd_found_c2_chkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarrd_found_chkNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.arrd_found_chkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarrd_found_chkNull()
            Me(Me.tableemergency_pat_tbl.arrd_found_chkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_mar_chkNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.child_mar_chkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_mar_chkNull()
            Me(Me.tableemergency_pat_tbl.child_mar_chkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdurable_goods_chkNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.durable_goods_chkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdurable_goods_chkNull()
            Me(Me.tableemergency_pat_tbl.durable_goods_chkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishouse_chkNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.house_chkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethouse_chkNull()
            Me(Me.tableemergency_pat_tbl.house_chkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isleisure_chkNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.leisure_chkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setleisure_chkNull()
            Me(Me.tableemergency_pat_tbl.leisure_chkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issecond_life_chkNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.second_life_chkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsecond_life_chkNull()
            Me(Me.tableemergency_pat_tbl.second_life_chkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_edu_chkNull() As Boolean
            Return Me.IsNull(Me.tableemergency_pat_tbl.child_edu_chkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_edu_chkNull()
            Me(Me.tableemergency_pat_tbl.child_edu_chkColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class emergency_pat_tbl1Row
        Inherits Global.System.Data.DataRow
        
        Private tableemergency_pat_tbl1 As emergency_pat_tbl1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableemergency_pat_tbl1 = CType(Me.Table,emergency_pat_tbl1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableemergency_pat_tbl1.idColumn),Integer)
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emergency_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.emergency_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'emergency_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.emergency_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emergency_patern() As String
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.emergency_paternColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'emergency_patern' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.emergency_paternColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property durable_goods_exist() As String
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.durable_goods_existColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'durable_goods_exist' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.durable_goods_existColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property durable_goods_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.durable_goods_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'durable_goods_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.durable_goods_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property leisure_exist() As String
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.leisure_existColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'leisure_exist' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.leisure_existColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property leisure_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.leisure_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'leisure_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.leisure_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property second_life_exist() As String
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.second_life_existColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'second_life_exist' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.second_life_existColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property second_life_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.second_life_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'second_life_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.second_life_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property housing_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.housing_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'housing_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.housing_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property education_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.education_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'education_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.education_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property help_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.help_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'help_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.help_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property durable_goods_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.durable_goods_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'durable_goods_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.durable_goods_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property leisure_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.leisure_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'leisure_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.leisure_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property care_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.care_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'care_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.care_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property arrd_found_c1_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.arrd_found_c1_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'arrd_found_c1_chk' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.arrd_found_c1_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property arrd_found_c2_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.arrd_found_c2_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'arrd_found_c2_chk' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.arrd_found_c2_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_mar_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.child_mar_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'child_mar_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.child_mar_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property arrd_found_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.arrd_found_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'arrd_found_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.arrd_found_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property durable_goods_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.durable_goods_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'durable_goods_chk' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.durable_goods_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property house_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.house_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'house_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.house_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property leisure_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableemergency_pat_tbl1.leisure_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'emergency_pat_tbl1' にある列 'leisure_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableemergency_pat_tbl1.leisure_chkColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
