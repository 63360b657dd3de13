' Adds null handling to the typed row of the eme_chi_edu_tbl2_7 table in the moneyDataSet DataSet,
' as seven method pairs for the columns study_mno, area_mno, univ_ent_age, univ_school_val, age,
' all_val and upall_val. Each Is...Null function asks the base DataRow whether the cell holds
' DBNull, and each Set...Null sub stores DBNull in that cell. Both kinds of method look up the
' column object through the row's table field, so that field must point at the owning table before
' any of them runs.
Option Strict Off
Option Explicit On

Partial Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_edu_tbl2_7Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table; every method below reads its column object from here, so a
        ''' Nothing value would make each call fail with a NullReferenceException.
        ''' </summary>
        Private tableeme_chi_edu_tbl2_7 As eme_chi_edu_tbl2_7DataTable
        
        ''' <summary>
        ''' Returns True when study_mno holds DBNull; checking this before reading the cell lets
        ''' callers tell an absent value from a stored one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl2_7.study_mnoColumn)
        End Function
        
        ''' <summary>
        ''' The write goes through the row indexer and so through normal DataRow change handling: an
        ''' unchanged attached row becomes Modified, column change events fire, and a column that
        ''' disallows nulls rejects the write with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_mnoNull()
            Me(Me.tableeme_chi_edu_tbl2_7.study_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl2_7.area_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_mnoNull()
            Me(Me.tableeme_chi_edu_tbl2_7.area_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A new row gets DBNull in univ_ent_age when no value is given and the column has no
        ''' default, so this returns True for such a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuniv_ent_ageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl2_7.univ_ent_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuniv_ent_ageNull()
            Me(Me.tableeme_chi_edu_tbl2_7.univ_ent_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isuniv_school_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl2_7.univ_school_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setuniv_school_valNull()
            Me(Me.tableeme_chi_edu_tbl2_7.univ_school_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check passes the column object rather than its name, so it keeps working if the
        ''' column is renamed in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsageNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl2_7.ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetageNull()
            Me(Me.tableeme_chi_edu_tbl2_7.ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isall_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl2_7.all_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setall_valNull()
            Me(Me.tableeme_chi_edu_tbl2_7.all_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, calling Setupall_valNull and then Isupall_valNull on the same row returns
        ''' True, provided the column accepted the null write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isupall_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_chi_edu_tbl2_7.upall_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setupall_valNull()
            Me(Me.tableeme_chi_edu_tbl2_7.upall_valColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
