Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_edu_tbl1_5Row
        Inherits Global.System.Data.DataRow
        
        Private tableeme_chi_edu_tbl1_5 As eme_chi_edu_tbl1_5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.sch_status_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'sch_status_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_grade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.sch_status_gradeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'sch_status_grade' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.sch_status_gradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property childcare_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.childcare_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'childcare_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.childcare_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.kind_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'kind_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.kind_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.kind_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'kind_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.kind_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.kind_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'kind_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.kind_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.ele_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'ele_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.ele_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.ele_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'ele_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.ele_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.ele_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'ele_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.ele_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.mid_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'mid_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.mid_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.mid_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'mid_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.mid_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.mid_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'mid_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.mid_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.high_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'high_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.high_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.high_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'high_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.high_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.high_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'high_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.high_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.preuni_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'preuni_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.preuni_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.preuni_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'preuni_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.preuni_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.preuni_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'preuni_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.preuni_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.collenge_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'collenge_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.study_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'study_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.area_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'area_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property univ_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.univ_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'univ_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.univ_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property univ_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.univ_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'univ_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.univ_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.all_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'all_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.all_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property upall_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl1_5.upall_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl1_5' にある列 'upall_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl1_5.upall_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tableeme_chi_edu_tbl1_5.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tableeme_chi_edu_tbl1_5.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isemergency_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.emergency_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setemergency_pat_noNull()
            Me(Me.tableeme_chi_edu_tbl1_5.emergency_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_edu_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.child_edu_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_edu_noNull()
            Me(Me.tableeme_chi_edu_tbl1_5.child_edu_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_edu_fs_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.child_edu_fs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_edu_fs_noNull()
            Me(Me.tableeme_chi_edu_tbl1_5.child_edu_fs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_status_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.sch_status_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_status_mnoNull()
            Me(Me.tableeme_chi_edu_tbl1_5.sch_status_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_status_gradeNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.sch_status_gradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_status_gradeNull()
            Me(Me.tableeme_chi_edu_tbl1_5.sch_status_gradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischildcare_yearNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.childcare_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchildcare_yearNull()
            Me(Me.tableeme_chi_edu_tbl1_5.childcare_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskind_school_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.kind_school_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkind_school_mnoNull()
            Me(Me.tableeme_chi_edu_tbl1_5.kind_school_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskind_ent_ageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.kind_ent_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkind_ent_ageNull()
            Me(Me.tableeme_chi_edu_tbl1_5.kind_ent_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskind_school_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl1_5.kind_school_valColumn)
        End Function
        
    End Class
    
End Class
