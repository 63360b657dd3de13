Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class child_edu_tblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuni1_upvalNull() As Boolean
            Return Me.IsNull(Me.tablechild_edu_tbl.uni1_upvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuni1_upvalNull()
            Me(Me.tablechild_edu_tbl.uni1_upvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuni2_upvalNull() As Boolean
            Return Me.IsNull(Me.tablechild_edu_tbl.uni2_upvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuni2_upvalNull()
            Me(Me.tablechild_edu_tbl.uni2_upvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuni3_upvalNull() As Boolean
            Return Me.IsNull(Me.tablechild_edu_tbl.uni3_upvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuni3_upvalNull()
            Me(Me.tablechild_edu_tbl.uni3_upvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuni4_upvalNull() As Boolean
            Return Me.IsNull(Me.tablechild_edu_tbl.uni4_upvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuni4_upvalNull()
            Me(Me.tablechild_edu_tbl.uni4_upvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuni5_upvalNull() As Boolean
            Return Me.IsNull(Me.tablechild_edu_tbl.uni5_upvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuni5_upvalNull()
            Me(Me.tablechild_edu_tbl.uni5_upvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuni6_upvalNull() As Boolean
            Return Me.IsNull(Me.tablechild_edu_tbl.uni6_upvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuni6_upvalNull()
            Me(Me.tablechild_edu_tbl.uni6_upvalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class child_edu_tbl1Row
        Inherits Global.System.Data.DataRow
        
        Private tablechild_edu_tbl1 As child_edu_tbl1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechild_edu_tbl1 = CType(Me.Table,child_edu_tbl1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablechild_edu_tbl1.idColumn),Integer)
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_edu_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.child_edu_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'child_edu_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.child_edu_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_edu_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.child_edu_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'child_edu_fs_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.child_edu_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.sch_status_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'sch_status_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_grade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.sch_status_gradeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'sch_status_grade' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.sch_status_gradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property childcare_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.childcare_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'childcare_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.childcare_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.kind_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'kind_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.kind_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.kind_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'kind_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.kind_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.kind_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'kind_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.kind_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.ele_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'ele_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.ele_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.ele_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'ele_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.ele_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.ele_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'ele_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.ele_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.mid_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'mid_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.mid_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.mid_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'mid_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.mid_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.mid_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'mid_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.mid_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.high_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'high_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.high_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.high_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'high_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.high_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.high_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'high_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.high_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.preuni_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'preuni_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.preuni_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.preuni_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'preuni_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.preuni_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.preuni_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'preuni_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.preuni_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.collenge_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'collenge_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.study_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'study_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.area_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'area_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property univ_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.univ_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'univ_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.univ_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property univ_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.univ_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'univ_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.univ_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property upall_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.upall_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'upall_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.upall_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechild_edu_tbl1.all_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl1' にある列 'all_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechild_edu_tbl1.all_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tablechild_edu_tbl1.family_noColumn)
        End Function
        
    End Class
    
End Class
