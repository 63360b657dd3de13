Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class child_edu_tbl_upvalRow
        Inherits Global.System.Data.DataRow

        Private tablechild_edu_tbl_upval As child_edu_tbl_upvalDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property kind_ent_age() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.kind_ent_ageColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'kind_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.kind_ent_ageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property kind_school_val() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.kind_school_valColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'kind_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.kind_school_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ele_school_mno() As String
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.ele_school_mnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'ele_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablechild_edu_tbl_upval.ele_school_mnoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ele_ent_age() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.ele_ent_ageColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'ele_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.ele_ent_ageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ele_school_val() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.ele_school_valColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'ele_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.ele_school_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property mid_school_mno() As String
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.mid_school_mnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'mid_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablechild_edu_tbl_upval.mid_school_mnoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property mid_ent_age() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.mid_ent_ageColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'mid_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.mid_ent_ageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property mid_school_val() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.mid_school_valColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'mid_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.mid_school_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property high_school_mno() As String
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.high_school_mnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'high_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablechild_edu_tbl_upval.high_school_mnoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property high_ent_age() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.high_ent_ageColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'high_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.high_ent_ageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property high_school_val() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.high_school_valColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'high_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.high_school_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property preuni_school_mno() As String
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.preuni_school_mnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'preuni_school_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablechild_edu_tbl_upval.preuni_school_mnoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property preuni_ent_age() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.preuni_ent_ageColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'preuni_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.preuni_ent_ageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property preuni_school_val() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.preuni_school_valColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'preuni_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.preuni_school_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property collenge_mno() As String
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.collenge_mnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'collenge_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablechild_edu_tbl_upval.collenge_mnoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property study_mno() As String
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.study_mnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'study_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablechild_edu_tbl_upval.study_mnoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property area_mno() As String
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.area_mnoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'area_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablechild_edu_tbl_upval.area_mnoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property univ_ent_age() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.univ_ent_ageColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'univ_ent_age' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.univ_ent_ageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property univ_school_val() As Integer
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.univ_school_valColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'univ_school_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablechild_edu_tbl_upval.univ_school_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ele1_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.ele1_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'ele1_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.ele1_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ele2_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.ele2_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'ele2_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.ele2_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ele3_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.ele3_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'ele3_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.ele3_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ele4_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.ele4_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'ele4_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.ele4_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ele5_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.ele5_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'ele5_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.ele5_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ele6_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.ele6_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'ele6_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.ele6_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property mid1_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.mid1_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'mid1_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.mid1_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property mid2_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.mid2_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'mid2_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.mid2_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property mid3_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.mid3_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'mid3_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.mid3_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property high1_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.high1_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'high1_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.high1_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property high2_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.high2_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'high2_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.high2_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property high3_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.high3_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'high3_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.high3_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property uni1_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.uni1_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'uni1_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.uni1_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property uni2_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.uni2_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'uni2_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.uni2_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property uni3_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.uni3_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'uni3_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.uni3_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property uni4_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.uni4_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'uni4_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.uni4_valColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property uni5_val() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablechild_edu_tbl_upval.uni5_valColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'child_edu_tbl_upval' にある列 'uni5_val' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablechild_edu_tbl_upval.uni5_valColumn) = value
            End Set
        End Property

    End Class

End Class
