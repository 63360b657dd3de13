Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fam_pat_tbl_f1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_ano_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_ano_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_ano_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_ano_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_ano_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_ano_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_ano_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_ano_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_soc_ins_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_soc_ins_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_soc_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_soc_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_soc_ins_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_soc_ins_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_soc_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_soc_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tax_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_tax_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_tax_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_tax_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tax_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_tax_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_tax_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_tax_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_loan_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_loan_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_loan_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_loan_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_life_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_life_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_life_ins_yearall' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_life_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_life_ins_all() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_life_ins_allColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_life_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_life_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_damege_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_damege_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_damege_ins_yearall' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_damege_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_damega_ins_all() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_damega_ins_allColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_damega_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_damega_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_disp_yearall() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_disp_yearallColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_disp_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_disp_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_disp_all() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_disp_allColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_disp_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_disp_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_ins_yearall() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_ins_yearallColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_ins_yearall' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_ins_yearallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_ins_all() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_ins_allColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_ins_all' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_ins_allColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property payment_alls() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.payment_allsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'payment_alls' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.payment_allsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bus_bene_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.bus_bene_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'bus_bene_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.bus_bene_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_re_interd_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_re_interd_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_re_interd_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_re_interd_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_soc_ins_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_soc_ins_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_soc_ins_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_soc_ins_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tax_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_tax_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_tax_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_tax_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_tmp_income_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_tmp_income_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_tmp_income_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_tmp_income_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_ano_income_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_ano_income_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_ano_income_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_ano_income_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_income_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.all_income_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'all_income_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.all_income_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ano_income_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.ano_income_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'ano_income_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.ano_income_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_mar_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.child_mar_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'child_mar_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.child_mar_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property damage_ins_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.damage_ins_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'damage_ins_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.damage_ins_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property durable_goods_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.durable_goods_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'durable_goods_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.durable_goods_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_life_ins_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_life_ins_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_life_ins_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_life_ins_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_damage_ins_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_damage_ins_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_damage_ins_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_damage_ins_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eme_loan_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.eme_loan_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'eme_loan_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.eme_loan_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property financal_asset_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.financal_asset_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'financal_asset_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.financal_asset_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property house_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.house_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'house_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.house_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property leisure_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.leisure_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'leisure_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.leisure_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property life_ins_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.life_ins_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'life_ins_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.life_ins_chkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loan_chk() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablefam_pat_tbl_f1.loan_chkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'fam_pat_tbl_f1' にある列 'loan_chk' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablefam_pat_tbl_f1.loan_chkColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
