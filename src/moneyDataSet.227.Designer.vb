Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_edu_tbl3_8Row
        Inherits Global.System.Data.DataRow
        
        Private tableeme_chi_edu_tbl3_8 As eme_chi_edu_tbl3_8DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl3_8.area_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_mnoNull()
            Me(Me.tableeme_chi_edu_tbl3_8.area_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuniv_ent_ageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl3_8.univ_ent_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuniv_ent_ageNull()
            Me(Me.tableeme_chi_edu_tbl3_8.univ_ent_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuniv_school_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl3_8.univ_school_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuniv_school_valNull()
            Me(Me.tableeme_chi_edu_tbl3_8.univ_school_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl3_8.ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetageNull()
            Me(Me.tableeme_chi_edu_tbl3_8.ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isemergency_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl3_8.emergency_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setemergency_pat_noNull()
            Me(Me.tableeme_chi_edu_tbl3_8.emergency_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isall_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl3_8.all_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setall_valNull()
            Me(Me.tableeme_chi_edu_tbl3_8.all_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isupall_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl3_8.upall_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setupall_valNull()
            Me(Me.tableeme_chi_edu_tbl3_8.upall_valColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class eme_chi_edu_tbl4_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableeme_chi_edu_tbl4_1 As eme_chi_edu_tbl4_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeme_chi_edu_tbl4_1 = CType(Me.Table,eme_chi_edu_tbl4_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableeme_chi_edu_tbl4_1.idColumn),Integer)
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_edu_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.child_edu_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'child_edu_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.child_edu_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property child_edu_fs_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.child_edu_fs_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'child_edu_fs_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.child_edu_fs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.sch_status_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'sch_status_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_grade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.sch_status_gradeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'sch_status_grade' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.sch_status_gradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property childcare_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.childcare_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'childcare_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.childcare_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.kind_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'kind_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.kind_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.kind_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'kind_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.kind_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kind_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.kind_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'kind_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.kind_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.ele_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'ele_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.ele_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.ele_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'ele_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.ele_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.ele_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'ele_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.ele_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.mid_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'mid_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.mid_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.mid_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'mid_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.mid_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.mid_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'mid_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.mid_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.high_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'high_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.high_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.high_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'high_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.high_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.high_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'high_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.high_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni_school_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.preuni_school_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'preuni_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.preuni_school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.preuni_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'preuni_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.preuni_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.preuni_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'preuni_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.preuni_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.collenge_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'collenge_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.study_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'study_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.area_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'area_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property univ_ent_age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.univ_ent_ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'univ_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.univ_ent_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property univ_school_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.univ_school_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'univ_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.univ_school_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl4_1.ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl4_1' にある列 'age' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl4_1.ageColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
