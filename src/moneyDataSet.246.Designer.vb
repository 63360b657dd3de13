Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fam_pat_tbl3Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lesure_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.lesure_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'lesure_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.lesure_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property second_life_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.second_life_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'second_life_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.second_life_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property li_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.li_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'li_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.li_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property da_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.da_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'da_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.da_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.all_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'all_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.all_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oth_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.oth_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'oth_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.oth_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property re_int_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.re_int_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 're_int_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.re_int_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tmp_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.tmp_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'tmp_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.tmp_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ano_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.ano_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'ano_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.ano_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property soc_ins_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.soc_ins_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'soc_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.soc_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tax_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.tax_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'tax_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.tax_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disp_inc_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.disp_inc_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'disp_inc_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.disp_inc_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_re_int_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_re_int_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_re_int_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_re_int_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_re_int_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_re_int_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_re_int_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_re_int_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tmp_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_tmp_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_tmp_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_tmp_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tmp_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_tmp_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_tmp_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_tmp_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_ano_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_ano_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_ano_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_ano_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_ano_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_ano_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_ano_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_ano_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_soc_ins_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_soc_ins_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_soc_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_soc_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_soc_ins_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_soc_ins_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_soc_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_soc_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tax_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_tax_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_tax_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_tax_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tax_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_tax_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_tax_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_tax_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_loan_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_loan_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_loan_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_loan_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_life_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_life_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_life_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_life_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_life_ins_all() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_life_ins_allColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_life_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_life_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_damege_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_damege_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_damege_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_damege_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_damega_ins_all() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_damega_ins_allColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_damega_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_damega_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_disp_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_disp_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_disp_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_disp_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_disp_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_disp_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_disp_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_disp_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_ins_all() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.eme_ins_allColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'eme_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.eme_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property payment_alls() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl3.payment_allsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl3' にある列 'payment_alls' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl3.payment_allsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tablefam_pat_tbl3.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tablefam_pat_tbl3.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tablefam_pat_tbl3.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tablefam_pat_tbl3.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispat_nameNull() As Boolean
            Return Me.IsNull(Me.tablefam_pat_tbl3.pat_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpat_nameNull()
            Me(Me.tablefam_pat_tbl3.pat_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
