Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_edu_tblRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele6_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.ele6_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'ele6_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.ele6_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.mid1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'mid1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.mid1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.mid2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'mid2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.mid2_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mid3_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.mid3_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'mid3_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.mid3_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.high1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'high1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.high1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.high2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'high2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.high2_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property high3_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.high3_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'high3_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.high3_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.preuni1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'preuni1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.preuni1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.preuni2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'preuni2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.preuni2_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni3_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.preuni3_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'preuni3_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.preuni3_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni4_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.preuni4_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'preuni4_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.preuni4_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni5_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.preuni5_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'preuni5_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.preuni5_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property preuni6_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.preuni6_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'preuni6_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.preuni6_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uni1_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.uni1_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'uni1_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.uni1_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uni2_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.uni2_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'uni2_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.uni2_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uni3_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.uni3_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'uni3_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.uni3_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uni4_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.uni4_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'uni4_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.uni4_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uni5_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.uni5_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'uni5_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.uni5_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uni6_upval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.uni6_upvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'uni6_upval' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.uni6_upvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ele3_val() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_chi_edu_tbl.ele3_valColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_chi_edu_tbl' にある列 'ele3_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_chi_edu_tbl.ele3_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tableeme_chi_edu_tbl.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tableeme_chi_edu_tbl.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isemergency_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.emergency_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setemergency_pat_noNull()
            Me(Me.tableeme_chi_edu_tbl.emergency_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_edu_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.child_edu_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_edu_noNull()
            Me(Me.tableeme_chi_edu_tbl.child_edu_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischild_edu_fs_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.child_edu_fs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchild_edu_fs_noNull()
            Me(Me.tableeme_chi_edu_tbl.child_edu_fs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_status_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.sch_status_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_status_mnoNull()
            Me(Me.tableeme_chi_edu_tbl.sch_status_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_status_gradeNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.sch_status_gradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_status_gradeNull()
            Me(Me.tableeme_chi_edu_tbl.sch_status_gradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischildcare_yearNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.childcare_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchildcare_yearNull()
            Me(Me.tableeme_chi_edu_tbl.childcare_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskind_school_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.kind_school_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkind_school_mnoNull()
            Me(Me.tableeme_chi_edu_tbl.kind_school_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskind_ent_ageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.kind_ent_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkind_ent_ageNull()
            Me(Me.tableeme_chi_edu_tbl.kind_ent_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskind_school_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.kind_school_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkind_school_valNull()
            Me(Me.tableeme_chi_edu_tbl.kind_school_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isele_school_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.ele_school_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setele_school_mnoNull()
            Me(Me.tableeme_chi_edu_tbl.ele_school_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isele_ent_ageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.ele_ent_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setele_ent_ageNull()
            Me(Me.tableeme_chi_edu_tbl.ele_ent_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isele_school_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.ele_school_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setele_school_valNull()
            Me(Me.tableeme_chi_edu_tbl.ele_school_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismid_school_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.mid_school_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmid_school_mnoNull()
            Me(Me.tableeme_chi_edu_tbl.mid_school_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismid_ent_ageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.mid_ent_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmid_ent_ageNull()
            Me(Me.tableeme_chi_edu_tbl.mid_ent_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismid_school_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.mid_school_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmid_school_valNull()
            Me(Me.tableeme_chi_edu_tbl.mid_school_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishigh_school_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.high_school_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethigh_school_mnoNull()
            Me(Me.tableeme_chi_edu_tbl.high_school_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishigh_ent_ageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl.high_ent_ageColumn)
        End Function
        
    End Class
    
End Class
