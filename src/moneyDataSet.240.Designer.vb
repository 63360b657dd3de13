Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fam_pat_tbl_f1Row
        Inherits Global.System.Data.DataRow
        
        Private tablefam_pat_tbl_f1 As fam_pat_tbl_f1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property real_state_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.real_state_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'real_state_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.real_state_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loan_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.loan_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'loan_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.loan_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property li_ins_all() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.li_ins_allColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'li_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.li_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property da_ins_all() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.da_ins_allColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'da_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.da_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ins_all() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.ins_allColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_inc_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.all_inc_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'all_inc_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.all_inc_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oth_inc_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.oth_inc_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'oth_inc_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.oth_inc_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disp_inc_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.disp_inc_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'disp_inc_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.disp_inc_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_int_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.re_int_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 're_int_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.re_int_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tmp_inc_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.tmp_inc_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'tmp_inc_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.tmp_inc_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ano_inc_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.ano_inc_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'ano_inc_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.ano_inc_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property soc_ins_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.soc_ins_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'soc_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.soc_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tax_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.tax_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'tax_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.tax_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property payment_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.payment_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'payment_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.payment_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property housing_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.housing_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'housing_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.housing_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property education_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.education_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'education_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.education_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property help_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.help_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'help_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.help_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property durable_goods_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.durable_goods_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'durable_goods_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.durable_goods_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lesure_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.lesure_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'lesure_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.lesure_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property second_life_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.second_life_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'second_life_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.second_life_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property li_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.li_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'li_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.li_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property da_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.da_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'da_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.da_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.all_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'all_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.all_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oth_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.oth_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'oth_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.oth_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_int_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.re_int_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 're_int_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.re_int_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tmp_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.tmp_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'tmp_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.tmp_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ano_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.ano_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'ano_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.ano_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property soc_ins_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.soc_ins_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'soc_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.soc_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tax_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.tax_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'tax_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.tax_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disp_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.disp_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'disp_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.disp_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_re_int_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_re_int_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_re_int_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_re_int_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_re_int_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_re_int_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_re_int_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_re_int_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tmp_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_tmp_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_tmp_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_tmp_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tmp_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_tmp_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_tmp_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_tmp_allColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
