' Builds part of the typed data set moneyDataSet: it completes the table class for
' eme_chi_edu_tbl2_4 and starts the one for eme_chi_edu_tbl2_5, both on TypedTableBase so callers
' work with strongly typed rows. For tbl2_4, InitClass creates the 32 columns with their types,
' key and length limits. NewRow then calls back into NewRowFromBuilder, so each row the table
' makes is an eme_chi_edu_tbl2_4Row, and the overridden change handlers pass each base
' notification on to a matching typed event. GetTypedTableSchema describes the table for XML
' schema export and reuses the data set schema already in the caller's set when an identical copy
' is found. For tbl2_5, the constructors set the table name and settings first, and read-only
' properties expose its columns, its row count and its rows by index. Option Strict Off lets
' implicit narrowing conversions and late binding compile throughout both classes.
Option Explicit On
Option Strict Off

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_chi_edu_tbl2_4DataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_chi_edu_tbl2_4Row)
        
        ''' <summary>
        ''' Each column field is assigned once in InitClass and is the same object that InitClass
        ''' adds to the table's Columns collection, so lookups made with these references match the
        ''' table's own columns.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnfamily_no As Global.System.Data.DataColumn
        
        Private columnfami_pat_no As Global.System.Data.DataColumn
        
        Private columnemergency_pat_no As Global.System.Data.DataColumn
        
        Private columnchild_edu_no As Global.System.Data.DataColumn
        
        Private columnchild_edu_fs_no As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Every _mno column is a String column capped at 100 characters in InitClass. The matching
        ''' _ent_age and _school_val columns are Integer columns with no length limit.
        ''' </summary>
        Private columnsch_status_mno As Global.System.Data.DataColumn
        
        Private columnsch_status_grade As Global.System.Data.DataColumn
        
        Private columnchildcare_year As Global.System.Data.DataColumn
        
        Private columnkind_school_mno As Global.System.Data.DataColumn
        
        Private columnkind_ent_age As Global.System.Data.DataColumn
        
        Private columnkind_school_val As Global.System.Data.DataColumn
        
        Private columnele_school_mno As Global.System.Data.DataColumn
        
        Private columnele_ent_age As Global.System.Data.DataColumn
        
        Private columnele_school_val As Global.System.Data.DataColumn
        
        Private columnmid_school_mno As Global.System.Data.DataColumn
        
        Private columnmid_ent_age As Global.System.Data.DataColumn
        
        Private columnmid_school_val As Global.System.Data.DataColumn
        
        Private columnhigh_school_mno As Global.System.Data.DataColumn
        
        Private columnhigh_ent_age As Global.System.Data.DataColumn
        
        Private columnhigh_school_val As Global.System.Data.DataColumn
        
        Private columnpreuni_school_mno As Global.System.Data.DataColumn
        
        Private columnpreuni_ent_age As Global.System.Data.DataColumn
        
        Private columnpreuni_school_val As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The column is registered under the name collenge_mno as written. Data is matched by that
        ''' column name string, not by this field's name, so renaming the field alone leaves loading
        ''' unchanged.
        ''' </summary>
        Private columncollenge_mno As Global.System.Data.DataColumn
        
        Private columnstudy_mno As Global.System.Data.DataColumn
        
        Private columnarea_mno As Global.System.Data.DataColumn
        
        Private columnuniv_ent_age As Global.System.Data.DataColumn
        
        Private columnuniv_school_val As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' age is one of two read-only columns; InitClass marks it read-only together with id.
        ''' </summary>
        Private columnage As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' all_val and upall_val are plain stored Integer columns. InitClass gives them no
        ''' expression, so the table never computes them from the other _val columns.
        ''' </summary>
        Private columnall_val As Global.System.Data.DataColumn
        
        Private columnupall_val As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four typed events fire only after the matching base DataTable event has run, because
        ''' each override calls MyBase first. Handlers receive the row already cast to
        ''' eme_chi_edu_tbl2_4Row together with the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_4RowChanging As eme_chi_edu_tbl2_4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_4RowChanged As eme_chi_edu_tbl2_4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_4RowDeleting As eme_chi_edu_tbl2_4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_chi_edu_tbl2_4RowDeleted As eme_chi_edu_tbl2_4RowChangeEventHandler
        
        ''' <summary>
        ''' InitClass must run exactly once per table and before any row exists, because it adds the
        ''' columns and the key constraint. Running it a second time would try to add columns with
        ''' names that are already taken, and the Columns collection rejects duplicate names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The Nothing expression makes each column a stored value rather than a computed one.
            ' MappingType.Element writes each value as a child element, not an attribute, when the
            ' table is serialized to XML.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnfamily_no = New Global.System.Data.DataColumn("family_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamily_no)
            Me.columnfami_pat_no = New Global.System.Data.DataColumn("fami_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfami_pat_no)
            Me.columnemergency_pat_no = New Global.System.Data.DataColumn("emergency_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemergency_pat_no)
            Me.columnchild_edu_no = New Global.System.Data.DataColumn("child_edu_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchild_edu_no)
            Me.columnchild_edu_fs_no = New Global.System.Data.DataColumn("child_edu_fs_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchild_edu_fs_no)
            Me.columnsch_status_mno = New Global.System.Data.DataColumn("sch_status_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsch_status_mno)
            Me.columnsch_status_grade = New Global.System.Data.DataColumn("sch_status_grade", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsch_status_grade)
            Me.columnchildcare_year = New Global.System.Data.DataColumn("childcare_year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchildcare_year)
            Me.columnkind_school_mno = New Global.System.Data.DataColumn("kind_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_school_mno)
            Me.columnkind_ent_age = New Global.System.Data.DataColumn("kind_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_ent_age)
            Me.columnkind_school_val = New Global.System.Data.DataColumn("kind_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkind_school_val)
            Me.columnele_school_mno = New Global.System.Data.DataColumn("ele_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele_school_mno)
            Me.columnele_ent_age = New Global.System.Data.DataColumn("ele_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele_ent_age)
            Me.columnele_school_val = New Global.System.Data.DataColumn("ele_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnele_school_val)
            Me.columnmid_school_mno = New Global.System.Data.DataColumn("mid_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid_school_mno)
            Me.columnmid_ent_age = New Global.System.Data.DataColumn("mid_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid_ent_age)
            Me.columnmid_school_val = New Global.System.Data.DataColumn("mid_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmid_school_val)
            Me.columnhigh_school_mno = New Global.System.Data.DataColumn("high_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh_school_mno)
            Me.columnhigh_ent_age = New Global.System.Data.DataColumn("high_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh_ent_age)
            Me.columnhigh_school_val = New Global.System.Data.DataColumn("high_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhigh_school_val)
            Me.columnpreuni_school_mno = New Global.System.Data.DataColumn("preuni_school_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni_school_mno)
            Me.columnpreuni_ent_age = New Global.System.Data.DataColumn("preuni_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni_ent_age)
            Me.columnpreuni_school_val = New Global.System.Data.DataColumn("preuni_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreuni_school_val)
            Me.columncollenge_mno = New Global.System.Data.DataColumn("collenge_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncollenge_mno)
            Me.columnstudy_mno = New Global.System.Data.DataColumn("study_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstudy_mno)
            Me.columnarea_mno = New Global.System.Data.DataColumn("area_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarea_mno)
            Me.columnuniv_ent_age = New Global.System.Data.DataColumn("univ_ent_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniv_ent_age)
            Me.columnuniv_school_val = New Global.System.Data.DataColumn("univ_school_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniv_school_val)
            Me.columnage = New Global.System.Data.DataColumn("age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnage)
            Me.columnall_val = New Global.System.Data.DataColumn("all_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_val)
            Me.columnupall_val = New Global.System.Data.DataColumn("upall_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupall_val)
            ' The third argument marks the constraint as the primary key, so id becomes the
            ' table's key. A second row with the same id raises a constraint error when it is
            ' added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            ' A seed of -1 and a step of -1 number new rows -1, -2, -3 and so on. Temporary keys
            ' made in memory therefore stay negative and cannot clash with existing positive ids
            ' loaded from a data source.
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            ' id rejects DBNull and is read-only once set. Rows therefore depend on the
            ' auto-increment sequence or on loaded data for their key, never on a later edit.
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            ' MaxLength applies only to the ten String columns. Assigning a 101-character value to
            ' any of them raises an error, while a 100-character value is accepted.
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
            ' age is read-only like id, so the read-only check on DataColumn refuses edits to age
            ' made through a row.
            Me.columnage.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' NewRow creates the row through NewRowFromBuilder, so the cast always succeeds. The
        ''' returned row is detached and counts toward Count only after it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Neweme_chi_edu_tbl2_4Row() As eme_chi_edu_tbl2_4Row
            Return CType(Me.NewRow,eme_chi_edu_tbl2_4Row)
        End Function
        
        ''' <summary>
        ''' The base table calls this factory whenever it needs a row. Returning the typed row here
        ''' is what lets every cast in this class, such as the one in the event overrides, succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eme_chi_edu_tbl2_4Row(builder)
        End Function
        
        ''' <summary>
        ''' The base table uses this type when it builds row arrays, so it must name the same class
        ''' that NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eme_chi_edu_tbl2_4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first raises the untyped RowChanged event, so untyped listeners see
            ' the change before typed listeners do.
            MyBase.OnRowChanged(e)
            ' e.Row is cast directly, with no type check. This relies on every row in this table
            ' coming from NewRowFromBuilder.
            RaiseEvent eme_chi_edu_tbl2_4RowChanged(Me, New eme_chi_edu_tbl2_4RowChangeEvent(CType(e.Row,eme_chi_edu_tbl2_4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging runs before the change is committed. An exception thrown by any
            ' listener, whether it listens to the untyped or the typed event, propagates out of
            ' the row operation and aborts it.
            MyBase.OnRowChanging(e)
            RaiseEvent eme_chi_edu_tbl2_4RowChanging(Me, New eme_chi_edu_tbl2_4RowChangeEvent(CType(e.Row,eme_chi_edu_tbl2_4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleted fires after the row is marked Deleted, so a handler that reads current
            ' values from e.Row can hit a deleted-row error. Original values remain available.
            MyBase.OnRowDeleted(e)
            RaiseEvent eme_chi_edu_tbl2_4RowDeleted(Me, New eme_chi_edu_tbl2_4RowChangeEvent(CType(e.Row,eme_chi_edu_tbl2_4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowDeleting fires while the row's values are still readable, so it is the place to
            ' inspect a row before it is deleted.
            MyBase.OnRowDeleting(e)
            RaiseEvent eme_chi_edu_tbl2_4RowDeleting(Me, New eme_chi_edu_tbl2_4RowChangeEvent(CType(e.Row,eme_chi_edu_tbl2_4Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeeme_chi_edu_tbl2_4Row(ByVal row As eme_chi_edu_tbl2_4Row)
            ' Rows.Remove takes the row out of the collection completely instead of marking it
            ' Deleted. An adapter that later pushes changes back therefore sees no delete for this
            ' row.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' GetTypedTableSchema builds the XML schema type for this table. It describes the content
        ''' as any inline XML Schema elements followed by at least one diffgram element, with fixed
        ''' attributes naming the data set namespace and this table type. It also makes sure the
        ''' data set's own schema is in xs and avoids adding a byte-identical duplicate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new moneyDataSet is created only to read its Namespace and to produce its
            ' serializable schema. No data from any existing instance is involved.
            Dim ds As moneyDataSet = New moneyDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, with
            ' Decimal.MaxValue standing for unbounded. Lax processing validates them only where a
            ' declaration is available.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace. Its
            ' MaxOccurs is left at the default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed values pin the namespace and tableTypeName attributes, so a schema reader can
            ' map this element back to moneyDataSet and to eme_chi_edu_tbl2_4DataTable.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "eme_chi_edu_tbl2_4DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema is added to xs at the end only when no byte-identical schema with the
            ' same target namespace is already there. Callers that ask repeatedly for one set
            ' therefore do not add duplicate copies.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has no schema for this target namespace, the comparison block is skipped
            ' entirely and dsSchema is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both streams are closed in the Finally block, including when the method returns
                ' early from inside the loop.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is serialized once into s1. Each existing schema in the
                    ' namespace is serialized into s2 in turn and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Resetting the length to zero lets s2 be reused for each candidate, so
                        ' bytes left over from a longer earlier schema do not affect the
                        ' comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for candidates that cannot
                        ' match. For example, a 4000-byte s1 and a 3990-byte s2 move straight on
                        ' to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams and compares them. The
                            ' loop ends at the first mismatch or when s1 has been read through to
                            ' its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match: type is returned and xs
                            ' is left unchanged. Otherwise the outer loop goes on to the next
                            ' schema in the namespace.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Nothing checks guard the Close calls. Both streams are created before
                    ' the Try, so under the shown code they are always set by this point.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This line runs when the namespace was absent or when no existing schema matched, and
            ' it adds dsSchema to the caller's set before type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class eme_chi_edu_tbl2_5DataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_chi_edu_tbl2_5Row)
        
        ''' <summary>
        ''' TableName is set before InitClass runs, and the BeginInit and EndInit pair wraps the
        ''' column and constraint setup. The table therefore finishes initializing only after
        ''' InitClass has added everything.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eme_chi_edu_tbl2_5"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This constructor copies table-level settings from an existing DataTable but no columns
        ''' or rows. A setting is copied only where the source table departs from its own DataSet,
        ''' so settings it inherited are left to whichever data set ends up holding this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet is read without a check, so the source table passed in must belong to
            ' a data set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared through their string names. A culture with the same name
            ' therefore counts as unchanged and is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor rebuilds the table from the serialized info. InitVars then runs
        ''' instead of InitClass, so the restored columns are not created a second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the stored DataColumn field unchanged. Code can use these
        ''' references for Select expressions, for column lookups or for reading row values without
        ''' repeating column name strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property family_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamily_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fami_pat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfami_pat_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emergency_pat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemergency_pat_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property child_edu_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchild_edu_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property child_edu_fs_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchild_edu_fs_no
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property childcare_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchildcare_year
            End Get
        End Property
        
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
        ''' ageColumn exposes the age column; setting it up as read-only is left to this table's own
        ''' initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnage
            End Get
        End Property
        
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
        ''' Browsable(false) hides Count from property grids. The value is simply Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count includes rows in every state that are still in Rows, including rows
                ' marked Deleted but not yet accepted. Rows taken out with Rows.Remove are not
                ' counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the default property, Item lets callers write table(i) to get a typed row. Indexes
        ''' run from 0 to Count - 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eme_chi_edu_tbl2_5Row
            Get
                ' An index outside 0 to Count - 1 makes Rows(index) throw before the cast is
                ' reached. The cast itself relies on every row in this table being an
                ' eme_chi_edu_tbl2_5Row.
                Return CType(Me.Rows(index),eme_chi_edu_tbl2_5Row)
            End Get
        End Property
        
    End Class
    
End Class
