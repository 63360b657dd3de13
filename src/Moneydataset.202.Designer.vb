Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_houseyear_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tableeme_houseyear_tbl As eme_houseyear_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishouse_allNull() As Boolean
            Return Me.IsNull(Me.tableeme_houseyear_tbl.house_allColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethouse_allNull()
            Me(Me.tableeme_houseyear_tbl.house_allColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishouse_othNull() As Boolean
            Return Me.IsNull(Me.tableeme_houseyear_tbl.house_othColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethouse_othNull()
            Me(Me.tableeme_houseyear_tbl.house_othColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsyearNull() As Boolean
            Return Me.IsNull(Me.tableeme_houseyear_tbl.yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetyearNull()
            Me(Me.tableeme_houseyear_tbl.yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdown_paymentNull() As Boolean
            Return Me.IsNull(Me.tableeme_houseyear_tbl.down_paymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdown_paymentNull()
            Me(Me.tableeme_houseyear_tbl.down_paymentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class pension_cal_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tablepension_cal_tbl As pension_cal_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepension_cal_tbl = CType(Me.Table,pension_cal_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablepension_cal_tbl.idColumn),Integer)
            End Get
            Set
                Me(Me.tablepension_cal_tbl.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fs_type_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.fs_type_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'fs_type_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.fs_type_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pre_mon_base_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.pre_mon_base_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'pre_mon_base_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.pre_mon_base_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_premium_mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.all_premium_monColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'all_premium_mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.all_premium_monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property half_premium_mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.half_premium_monColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'half_premium_mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.half_premium_monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zero_premium_mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.zero_premium_monColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'zero_premium_mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.zero_premium_monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qua_premium_mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.qua_premium_monColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'qua_premium_mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.qua_premium_monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property thqua_premium_mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.thqua_premium_monColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'thqua_premium_mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.thqua_premium_monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property join_able_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.join_able_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'join_able_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.join_able_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property base_pension() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.base_pensionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'base_pension' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.base_pensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mon_ave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.mon_aveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'mon_ave' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.mon_aveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property multi_fact1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.multi_fact1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'multi_fact1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.multi_fact1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property earnings_153mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.earnings_153monColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'earnings_153mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.earnings_153monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ave_stand_rem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.ave_stand_remColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'ave_stand_rem' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.ave_stand_remColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property multi_fact2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.multi_fact2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'multi_fact2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.multi_fact2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property earnings_154mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.earnings_154monColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'earnings_154mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.earnings_154monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slide_mon_ave() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.slide_mon_aveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'slide_mon_ave' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.slide_mon_aveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slide_multi_fact1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.slide_multi_fact1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'slide_multi_fact1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.slide_multi_fact1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slide_153mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.slide_153monColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'slide_153mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.slide_153monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slide_ave_stand_rem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.slide_ave_stand_remColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'slide_ave_stand_rem' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.slide_ave_stand_remColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slide_multi_fact2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.slide_multi_fact2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'slide_multi_fact2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.slide_multi_fact2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slide_154mon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.slide_154monColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'slide_154mon' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.slide_154monColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property slide_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.slide_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'slide_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.slide_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property employ_pension() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.employ_pensionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'employ_pension' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.employ_pensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepension_cal_tbl.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'pension_cal_tbl' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepension_cal_tbl.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tablepension_cal_tbl.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tablepension_cal_tbl.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfs_type_noNull() As Boolean
            Return Me.IsNull(Me.tablepension_cal_tbl.fs_type_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfs_type_noNull()
            Me(Me.tablepension_cal_tbl.fs_type_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispre_mon_base_valNull() As Boolean
            Return Me.IsNull(Me.tablepension_cal_tbl.pre_mon_base_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpre_mon_base_valNull()
            Me(Me.tablepension_cal_tbl.pre_mon_base_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isall_premium_monNull() As Boolean
            Return Me.IsNull(Me.tablepension_cal_tbl.all_premium_monColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setall_premium_monNull()
            Me(Me.tablepension_cal_tbl.all_premium_monColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishalf_premium_monNull() As Boolean
            Return Me.IsNull(Me.tablepension_cal_tbl.half_premium_monColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethalf_premium_monNull()
            Me(Me.tablepension_cal_tbl.half_premium_monColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iszero_premium_monNull() As Boolean
            Return Me.IsNull(Me.tablepension_cal_tbl.zero_premium_monColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setzero_premium_monNull()
            Me(Me.tablepension_cal_tbl.zero_premium_monColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isqua_premium_monNull() As Boolean
            Return Me.IsNull(Me.tablepension_cal_tbl.qua_premium_monColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setqua_premium_monNull()
            Me(Me.tablepension_cal_tbl.qua_premium_monColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isthqua_premium_monNull() As Boolean
            Return Me.IsNull(Me.tablepension_cal_tbl.thqua_premium_monColumn)
        End Function
        
    End Class
    
End Class
