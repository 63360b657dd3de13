' Holds a strongly typed in-memory table, nested in the moneyDataSet DataSet, with 32 columns: an
' auto-numbered Integer id followed by 31 data columns. Nine of the data columns end in _mno, and
' together with child_edu_fs_no they are the ten String columns. The other data columns, such as
' family_no, the *_ent_age and *_school_val columns, age and the two _val totals, are Integers.
' InitClass builds the columns in a fixed order and sets the key and limits, and InitVars rebinds
' the column fields to a table's own columns by name, which Clone relies on. Rows are created
' through NewRow, which calls NewRowFromBuilder to make the typed row class. They are filled
' either by hand or by position through the long Add overload, and FindByid looks them up by
' primary key.
Option Strict Off
Option Explicit On

Partial Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_edu_tbl1_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_chi_edu_tbl1_1Row)
        
        ''' <summary>
        ''' Column accessors: each property returns the DataColumn object stored in a field, so
        ''' callers can read rows or build expressions without typing column names. InitClass first
        ''' sets the field and InitVars resets it after cloning; if InitVars finds no column with
        ''' the expected name, the property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property child_edu_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchild_edu_no
            End Get
        End Property
        
        ''' <summary>
        ''' child_edu_fs_no is a String column limited to 100 characters, whereas child_edu_no, just
        ''' before it at position 3, holds an Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property child_edu_fs_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchild_edu_fs_no
            End Get
        End Property
        
        ''' <summary>
        ''' sch_status_mno is one of the ten String columns capped at 100 characters in InitClass;
        ''' sch_status_grade, which follows it at position 6, is an Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sch_status_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_status_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sch_status_gradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsch_status_grade
            End Get
        End Property
        
        ''' <summary>
        ''' childcare_year is an Integer column. Like every column except id, it accepts DBNull,
        ''' because InitClass switches AllowDBNull off only for id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property childcare_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchildcare_year
            End Get
        End Property
        
        ''' <summary>
        ''' The kind_, ele_, mid_, high_ and preuni_ prefixes each repeat the same trio of columns:
        ''' a String _mno limited to 100 characters, an Integer _ent_age and an Integer _school_val.
        ''' They appear in that order both in InitClass and in the Add overload's parameter list;
        ''' the kind_ trio sits at positions 8 to 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kind_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_school_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kind_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_ent_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kind_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkind_school_val
            End Get
        End Property
        
        ''' <summary>
        ''' The ele_ trio occupies ItemArray positions 11, 12 and 13, directly after kind_school_val
        ''' at 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ele_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnele_school_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ele_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnele_ent_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ele_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnele_school_val
            End Get
        End Property
        
        ''' <summary>
        ''' The mid_ trio occupies positions 14 to 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mid_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmid_school_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mid_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmid_ent_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mid_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmid_school_val
            End Get
        End Property
        
        ''' <summary>
        ''' The high_ trio occupies positions 17 to 19.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property high_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhigh_school_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property high_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhigh_ent_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property high_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhigh_school_val
            End Get
        End Property
        
        ''' <summary>
        ''' The preuni_ trio occupies positions 20 to 22, and it is the last stage that follows the
        ''' three-column pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property preuni_school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreuni_school_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property preuni_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreuni_ent_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property preuni_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreuni_school_val
            End Get
        End Property
        
        ''' <summary>
        ''' collenge_mno, study_mno and area_mno are three String columns at positions 23 to 25,
        ''' followed by univ_ent_age and univ_school_val at 26 and 27. The spelling collenge_mno has
        ''' to match exactly, because InitVars looks the column up by this string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property collenge_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncollenge_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property study_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstudy_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property area_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarea_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property univ_ent_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniv_ent_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property univ_school_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniv_school_val
            End Get
        End Property
        
        ''' <summary>
        ''' age sits at position 28 and is marked ReadOnly in InitClass, so its value cannot be
        ''' changed through this column once a row is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property
        
        ''' <summary>
        ''' emergency_pat_no is an Integer column at position 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emergency_pat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemergency_pat_no
            End Get
        End Property
        
        ''' <summary>
        ''' all_val and upall_val are the last two Integer columns, at positions 30 and 31. Moving
        ''' either one would shift every value passed positionally by the Add overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property all_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnall_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property upall_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupall_val
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the live row count, so the value changes as rows are added or removed.
        ''' Browsable(false) keeps the property out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) returns the typed row at zero-based position i. An index
        ''' below 0, or at or above Count, makes Rows(index) throw. The cast succeeds because
        ''' NewRowFromBuilder makes every row of this table the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eme_chi_edu_tbl1_1Row
            Get
                Return CType(Me.Rows(index),eme_chi_edu_tbl1_1Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Attaches a row that was made with Neweme_chi_edu_tbl1_1Row and filled by the caller.
        ''' Rows.Add rejects a row that already belongs to a table. It throws a ConstraintException
        ''' if the row's id duplicates one already present, because of the primary key set in
        ''' InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addeme_chi_edu_tbl1_1Row(ByVal row As eme_chi_edu_tbl1_1Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. The arguments are taken by position, not
        ''' by name, so their order must match the column order in InitClass, since ItemArray writes
        ''' array element n into column n. No id argument exists, because the table numbers each row
        ''' itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addeme_chi_edu_tbl1_1Row( _
                    ByVal family_no As Integer,  _
                    ByVal fami_pat_no As Integer,  _
                    ByVal child_edu_no As Integer,  _
                    ByVal child_edu_fs_no As String,  _
                    ByVal sch_status_mno As String,  _
                    ByVal sch_status_grade As Integer,  _
                    ByVal childcare_year As Integer,  _
                    ByVal kind_school_mno As String,  _
                    ByVal kind_ent_age As Integer,  _
                    ByVal kind_school_val As Integer,  _
                    ByVal ele_school_mno As String,  _
                    ByVal ele_ent_age As Integer,  _
                    ByVal ele_school_val As Integer,  _
                    ByVal mid_school_mno As String,  _
                    ByVal mid_ent_age As Integer,  _
                    ByVal mid_school_val As Integer,  _
                    ByVal high_school_mno As String,  _
                    ByVal high_ent_age As Integer,  _
                    ByVal high_school_val As Integer,  _
                    ByVal preuni_school_mno As String,  _
                    ByVal preuni_ent_age As Integer,  _
                    ByVal preuni_school_val As Integer,  _
                    ByVal collenge_mno As String,  _
                    ByVal study_mno As String,  _
                    ByVal area_mno As String,  _
                    ByVal univ_ent_age As Integer,  _
                    ByVal univ_school_val As Integer,  _
                    ByVal age As Integer,  _
                    ByVal emergency_pat_no As Integer,  _
                    ByVal all_val As Integer,  _
                    ByVal upall_val As Integer) As eme_chi_edu_tbl1_1Row
            ' NewRow returns a detached typed row that has already been given its next
            ' auto-increment id and its column defaults, before any caller values are set.
            Dim roweme_chi_edu_tbl1_1Row As eme_chi_edu_tbl1_1Row = CType(Me.NewRow,eme_chi_edu_tbl1_1Row)
            ' Element 0 is Nothing so the id column keeps the value NewRow generated, and the
            ' other 31 elements map one to one onto columns 1 to 31. For example, family_no lands
            ' in column 1 and upall_val in column 31. The array must hold exactly one entry for
            ' each of the 32 columns.
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, child_edu_no, child_edu_fs_no, sch_status_mno, sch_status_grade, childcare_year, kind_school_mno, kind_ent_age, kind_school_val, ele_school_mno, ele_ent_age, ele_school_val, mid_school_mno, mid_ent_age, mid_school_val, high_school_mno, high_ent_age, high_school_val, preuni_school_mno, preuni_ent_age, preuni_school_val, collenge_mno, study_mno, area_mno, univ_ent_age, univ_school_val, age, emergency_pat_no, all_val, upall_val}
            ' Setting ItemArray writes all columns at once. A string longer than 100 characters in
            ' any String column throws here, and so does a value that cannot convert to its column
            ' type; in both cases this happens before the row is added.
            roweme_chi_edu_tbl1_1Row.ItemArray = columnValuesArray
            ' Only after this line does the row belong to the table, count toward Count and become
            ' findable through FindByid.
            Me.Rows.Add(roweme_chi_edu_tbl1_1Row)
            Return roweme_chi_edu_tbl1_1Row
        End Function
        
        ''' <summary>
        ''' Looks up a row by its id through the primary key that Constraint1 sets up in InitClass.
        ''' Rows.Find returns Nothing when no row has that id, and the cast then passes Nothing
        ''' through to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As eme_chi_edu_tbl1_1Row
            Return CType(Me.Rows.Find(New Object() {id}),eme_chi_edu_tbl1_1Row)
        End Function
        
        ''' <summary>
        ''' Copies the schema but not the rows. The base Clone builds the new table through
        ''' CreateInstance, and InitVars then points the copy's column fields at the columns the
        ''' copy actually holds, by name. Without that step, the copy's column properties would not
        ''' give its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As eme_chi_edu_tbl1_1DataTable = CType(MyBase.Clone,eme_chi_edu_tbl1_1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs an empty table of the same kind, as in
        ''' Clone, so that the copy is this typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New eme_chi_edu_tbl1_1DataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads every column field from the Columns collection by name. It has to run whenever
        ''' a table gets its columns by some route other than InitClass, such as Clone. A name that
        ''' is not found leaves the matching field as Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = Me.Columns("id")
            Me.columnfamily_no = Me.Columns("family_no")
            Me.columnfami_pat_no = Me.Columns("fami_pat_no")
            Me.columnchild_edu_no = Me.Columns("child_edu_no")
            Me.columnchild_edu_fs_no = Me.Columns("child_edu_fs_no")
            Me.columnsch_status_mno = Me.Columns("sch_status_mno")
            Me.columnsch_status_grade = Me.Columns("sch_status_grade")
            Me.columnchildcare_year = Me.Columns("childcare_year")
            Me.columnkind_school_mno = Me.Columns("kind_school_mno")
            Me.columnkind_ent_age = Me.Columns("kind_ent_age")
            Me.columnkind_school_val = Me.Columns("kind_school_val")
            Me.columnele_school_mno = Me.Columns("ele_school_mno")
            Me.columnele_ent_age = Me.Columns("ele_ent_age")
            Me.columnele_school_val = Me.Columns("ele_school_val")
            Me.columnmid_school_mno = Me.Columns("mid_school_mno")
            Me.columnmid_ent_age = Me.Columns("mid_ent_age")
            Me.columnmid_school_val = Me.Columns("mid_school_val")
            Me.columnhigh_school_mno = Me.Columns("high_school_mno")
            Me.columnhigh_ent_age = Me.Columns("high_ent_age")
            Me.columnhigh_school_val = Me.Columns("high_school_val")
            Me.columnpreuni_school_mno = Me.Columns("preuni_school_mno")
            Me.columnpreuni_ent_age = Me.Columns("preuni_ent_age")
            Me.columnpreuni_school_val = Me.Columns("preuni_school_val")
            Me.columncollenge_mno = Me.Columns("collenge_mno")
            Me.columnstudy_mno = Me.Columns("study_mno")
            Me.columnarea_mno = Me.Columns("area_mno")
            Me.columnuniv_ent_age = Me.Columns("univ_ent_age")
            Me.columnuniv_school_val = Me.Columns("univ_school_val")
            Me.columnage = Me.Columns("age")
            Me.columnemergency_pat_no = Me.Columns("emergency_pat_no")
            Me.columnall_val = Me.Columns("all_val")
            Me.columnupall_val = Me.Columns("upall_val")
        End Sub
        
        ''' <summary>
        ''' Creates the 32 columns and then sets the key and limits. The order of the Columns.Add
        ''' calls defines the positions the Add overload relies on through ItemArray, so adding or
        ''' moving a column here also means changing that array and the parameter list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column read and write as a child element in the
            ' DataSet's XML form.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnid)
            Me.columnfamily_no = New Global.System.Data.DataColumn("family_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnfamily_no)
            Me.columnfami_pat_no = New Global.System.Data.DataColumn("fami_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnfami_pat_no)
            Me.columnchild_edu_no = New Global.System.Data.DataColumn("child_edu_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchild_edu_no)
            Me.columnchild_edu_fs_no = New Global.System.Data.DataColumn("child_edu_fs_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchild_edu_fs_no)
            Me.columnsch_status_mno = New Global.System.Data.DataColumn("sch_status_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsch_status_mno)
            Me.columnsch_status_grade = New Global.System.Data.DataColumn("sch_status_grade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsch_status_grade)
            Me.columnchildcare_year = New Global.System.Data.DataColumn("childcare_year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnchildcare_year)
            Me.columnkind_school_mno = New Global.System.Data.DataColumn("kind_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnkind_school_mno)
            Me.columnkind_ent_age = New Global.System.Data.DataColumn("kind_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnkind_ent_age)
            Me.columnkind_school_val = New Global.System.Data.DataColumn("kind_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnkind_school_val)
            Me.columnele_school_mno = New Global.System.Data.DataColumn("ele_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnele_school_mno)
            Me.columnele_ent_age = New Global.System.Data.DataColumn("ele_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnele_ent_age)
            Me.columnele_school_val = New Global.System.Data.DataColumn("ele_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnele_school_val)
            Me.columnmid_school_mno = New Global.System.Data.DataColumn("mid_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnmid_school_mno)
            Me.columnmid_ent_age = New Global.System.Data.DataColumn("mid_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnmid_ent_age)
            Me.columnmid_school_val = New Global.System.Data.DataColumn("mid_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnmid_school_val)
            Me.columnhigh_school_mno = New Global.System.Data.DataColumn("high_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnhigh_school_mno)
            Me.columnhigh_ent_age = New Global.System.Data.DataColumn("high_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnhigh_ent_age)
            Me.columnhigh_school_val = New Global.System.Data.DataColumn("high_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnhigh_school_val)
            Me.columnpreuni_school_mno = New Global.System.Data.DataColumn("preuni_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpreuni_school_mno)
            Me.columnpreuni_ent_age = New Global.System.Data.DataColumn("preuni_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpreuni_ent_age)
            Me.columnpreuni_school_val = New Global.System.Data.DataColumn("preuni_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnpreuni_school_val)
            Me.columncollenge_mno = New Global.System.Data.DataColumn("collenge_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncollenge_mno)
            Me.columnstudy_mno = New Global.System.Data.DataColumn("study_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnstudy_mno)
            Me.columnarea_mno = New Global.System.Data.DataColumn("area_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnarea_mno)
            Me.columnuniv_ent_age = New Global.System.Data.DataColumn("univ_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnuniv_ent_age)
            Me.columnuniv_school_val = New Global.System.Data.DataColumn("univ_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnuniv_school_val)
            Me.columnage = New Global.System.Data.DataColumn("age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnage)
            Me.columnemergency_pat_no = New Global.System.Data.DataColumn("emergency_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnemergency_pat_no)
            Me.columnall_val = New Global.System.Data.DataColumn("all_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnall_val)
            Me.columnupall_val = New Global.System.Data.DataColumn("upall_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnupall_val)
            ' The final argument true makes this constraint the table's primary key on id. That
            ' key is what Rows.Find in FindByid needs, and it makes a second row with the same id
            ' throw.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' Ids count down from -1, so the first three rows created here get -1, -2 and -3. Ids
            ' made this way are all negative and stay apart from any positive ids placed in the
            ' table.
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            ' id can never be DBNull, and once a row is in the table its id cannot be edited.
            ' Unique restates the rule that Constraint1 already enforces.
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            ' All ten String columns are capped at 100 characters, and assigning a longer string
            ' throws an ArgumentException.
            Me.columnchild_edu_fs_no.MaxLength = 100
            Me.columnsch_status_mno.MaxLength = 100
            Me.columnkind_school_mno.MaxLength = 100
            Me.columnele_school_mno.MaxLength = 100
            Me.columnmid_school_mno.MaxLength = 100
            Me.columnhigh_school_mno.MaxLength = 100
            Me.columnpreuni_school_mno.MaxLength = 100
            Me.columncollenge_mno.MaxLength = 100
            Me.columnstudy_mno.MaxLength = 100
            Me.columnarea_mno.MaxLength = 100
            ' age is the only column besides id that is read-only, so its value stays fixed once
            ' the row is in the table.
            Me.columnage.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row whose id is already assigned. The row does not appear in
        ''' Rows, Count or FindByid until it is passed to the first Add overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Neweme_chi_edu_tbl1_1Row() As eme_chi_edu_tbl1_1Row
            Return CType(Me.NewRow,eme_chi_edu_tbl1_1Row)
        End Function
        
        ''' <summary>
        ''' NewRow calls this, so every row of this table is an eme_chi_edu_tbl1_1Row. The casts in
        ''' Item, both Add paths and Neweme_chi_edu_tbl1_1Row depend on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eme_chi_edu_tbl1_1Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it creates arrays
        ''' of rows for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eme_chi_edu_tbl1_1Row)
        End Function
        
    End Class
    
End Class
