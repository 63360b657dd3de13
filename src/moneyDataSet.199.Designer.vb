Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class child_edu_tblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni2_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni2_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni2_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni2_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni3_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni3_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni3_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni3_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni4_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni4_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni4_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni4_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni5_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni5_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni5_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni5_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni6_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni6_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni6_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni6_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind4_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.kind4_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'kind4_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.kind4_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind5_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.kind5_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'kind5_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.kind5_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind6_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.kind6_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'kind6_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.kind6_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.all_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'all_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.all_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property upall_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.upall_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'upall_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.upall_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.kind1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'kind1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.kind1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.kind2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'kind2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.kind2_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind3_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.kind3_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'kind3_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.kind3_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind4_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.kind4_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'kind4_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.kind4_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind5_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.kind5_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'kind5_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.kind5_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind6_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.kind6_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'kind6_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.kind6_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.ele1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'ele1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.ele1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.ele2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'ele2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.ele2_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele3_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.ele3_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'ele3_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.ele3_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele4_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.ele4_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'ele4_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.ele4_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele5_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.ele5_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'ele5_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.ele5_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele6_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.ele6_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'ele6_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.ele6_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.mid1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'mid1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.mid1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.mid2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'mid2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.mid2_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid3_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.mid3_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'mid3_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.mid3_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.high1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'high1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.high1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.high2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'high2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.high2_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high3_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.high3_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'high3_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.high3_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni2_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni3_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni3_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni3_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni3_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni4_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni4_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni4_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni4_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni5_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni5_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni5_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni5_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni6_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.preuni6_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'preuni6_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.preuni6_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uni1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.uni1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'uni1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.uni1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uni2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl.uni2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl' にある列 'uni2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl.uni2_upvalColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
