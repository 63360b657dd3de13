' Defines strongly typed DataTable classes that are nested in the partial moneyDataSet class.
' future_inc_tblDataTable builds six columns in InitClass and keeps them in fields. InitVars
' rebinds those fields whenever the columns already exist, as after Clone or deserialization. The
' class adds, finds and removes typed rows, and re-raises the base row events as typed events.
' Each table class shown has a shared GetTypedTableSchema that describes the table for XML
' serialization and adds the dataset's schema to the caller's XmlSchemaSet only when an identical
' copy is not already there.
Option Explicit On
Option Strict Off

Partial Public Class moneyDataSet
    Inherits DataSet

    Partial Public Class eme_life_ins_tblsDataTable
        Inherits TypedTableBase(Of eme_life_ins_tblsRow)

        ''' <summary>
        ''' Returns a complex type with two wildcard elements and two fixed attributes, and makes
        ''' sure xs holds the dataset schema exactly once. Instead of trusting the namespace alone,
        ''' it serializes the dataset schema and compares it byte for byte with every schema xs
        ''' already holds under the same target namespace. An identical one means the type is
        ''' returned without adding anything; otherwise the schema is added at the end.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and its serializable schema;
            ' no data is loaded into it.
            Dim ds As MONEY_BALANCE_PLANNING.moneyDataSet = New MONEY_BALANCE_PLANNING.moneyDataSet()
            ' First wildcard: zero or more elements from the XML Schema namespace, so an inline
            ' schema may appear before the data. Lax processing validates such elements when a
            ' declaration is known and skips them otherwise.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one
            ' element from the DiffGram namespace is expected, carrying the table's rows.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values tell a reader which dataset namespace and which typed table
            ' class the serialized content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "eme_life_ins_tblsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs has nothing under this target namespace there is nothing to compare, and
            ' control falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1; each candidate from xs is
                    ' written into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write matters: without it, bytes left from a
                        ' longer earlier candidate would stay at the end and change both the
                        ' length check and the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths cannot match, so the byte loop runs only for same-sized
                        ' candidates.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in step and stops at the first
                            ' unequal pair or when s1's end is reached. Example: two 4-byte
                            ' streams that differ at the second byte stop with s1.Position at 2,
                            ' so the test below fails and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the existing schema
                            ' is reused instead of adding a duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched. The dataset schema is
            ' added so the returned type's namespace can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class future_inc_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of future_inc_tblRow)

        ''' <summary>
        ''' Column fields are filled by InitClass when the table is built and by InitVars when the
        ''' columns already exist. The Column properties and the typed row code read them, so they
        ''' must be set before any row access.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn

        Private columnfamily_no As Global.System.Data.DataColumn

        Private columnfami_pat_no As Global.System.Data.DataColumn

        Private columnfuture_inc_no As Global.System.Data.DataColumn

        Private columnfuture_inc_name As Global.System.Data.DataColumn

        Private columnfuture_inc_val As Global.System.Data.DataColumn

        ''' <summary>
        ''' Setting the name first and running InitClass between BeginInit and EndInit lets the
        ''' columns and the key constraint be applied together as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New
            Me.TableName = "future_inc_tbl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table but no columns or rows. CaseSensitive,
        ''' Locale and Namespace are overridden only when the source differs from its own dataset,
        ''' so values the source merely inherited stay inherited here. table.DataSet is
        ''' dereferenced, so the source must belong to a dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Serialization constructor: the base constructor restores the columns from info, so
        ''' InitVars only rebinds the fields by name. Calling InitClass here would try to add the
        ''' columns a second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Gives callers the DataColumn object itself, for use in expressions, sorting or binding;
        ''' it is Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property family_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamily_no
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property fami_pat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfami_pat_no
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property future_inc_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfuture_inc_no
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property future_inc_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfuture_inc_name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property future_inc_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfuture_inc_val
            End Get
        End Property

        ''' <summary>
        ''' Count reports Rows.Count, including rows marked Deleted; Browsable(false) hides it from
        ''' designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row to the typed row; an index outside 0 to Count - 1 throws from the
        ''' Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As future_inc_tblRow
            Get
                Return CType(Me.Rows(index), future_inc_tblRow)
            End Get
        End Property

        ''' <summary>
        ''' These four typed events are raised by the On* overrides below, each after the base
        ''' handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event future_inc_tblRowChanging As future_inc_tblRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event future_inc_tblRowChanged As future_inc_tblRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event future_inc_tblRowDeleting As future_inc_tblRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event future_inc_tblRowDeleted As future_inc_tblRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that was made by this table's Newfuture_inc_tblRow; the Rows collection
        ''' rejects a row that belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub Addfuture_inc_tblRow(ByVal row As future_inc_tblRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The array order must follow the column order set in
        ''' InitClass. Nothing in the first slot leaves id to the auto-increment, so in a new table
        ''' the first row gets -1 and the next -2. Rows.Add throws if the row breaks the unique id
        ''' constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function Addfuture_inc_tblRow(ByVal family_no As Integer, ByVal fami_pat_no As Integer, ByVal future_inc_no As Integer, ByVal future_inc_name As String, ByVal future_inc_val As Integer) As future_inc_tblRow
            Dim rowfuture_inc_tblRow As future_inc_tblRow = CType(Me.NewRow,future_inc_tblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, future_inc_no, future_inc_name, future_inc_val}
            rowfuture_inc_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowfuture_inc_tblRow)
            Return rowfuture_inc_tblRow
        End Function

        ''' <summary>
        ''' Looks the row up through the primary key set on id in InitClass and returns Nothing when
        ''' no row has that id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByid(ByVal id As Integer) As future_inc_tblRow
            Return CType(Me.Rows.Find(New Object() {id}),future_inc_tblRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance, but that
        ''' copy's column fields are still empty, so InitVars rebinds them before the clone is
        ''' returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As future_inc_tblDataTable = CType(MyBase.Clone,future_inc_tblDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Base DataTable operations such as Clone and Copy call this, so their results are this
        ''' typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New future_inc_tblDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name; a column missing from Columns leaves its field Nothing,
        ''' and typed access through it then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
            Me.columnfuture_inc_no = MyBase.Columns("future_inc_no")
            Me.columnfuture_inc_name = MyBase.Columns("future_inc_name")
            Me.columnfuture_inc_val = MyBase.Columns("future_inc_val")
        End Sub

        ''' <summary>
        ''' Adds the columns in the same order the value array in Addfuture_inc_tblRow uses: id,
        ''' family_no, fami_pat_no, future_inc_no, future_inc_name, future_inc_val. Changing one
        ''' order without the other would put values into the wrong columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnfamily_no = New Global.System.Data.DataColumn("family_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamily_no)
            Me.columnfami_pat_no = New Global.System.Data.DataColumn("fami_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfami_pat_no)
            Me.columnfuture_inc_no = New Global.System.Data.DataColumn("future_inc_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuture_inc_no)
            Me.columnfuture_inc_name = New Global.System.Data.DataColumn("future_inc_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuture_inc_name)
            Me.columnfuture_inc_val = New Global.System.Data.DataColumn("future_inc_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuture_inc_val)
            ' The true argument makes this unique constraint the primary key on id, which FindByid
            ' and Rows.Find depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' Seed and step of -1 give locally added rows ids -1, -2, -3 and so on, below any
            ' positive id already loaded.
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            ' Read-only blocks changes to id after the row has been added; the auto-increment
            ' still fills it in when the row is created.
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            ' Assigning a future_inc_name longer than 100 characters throws instead of truncating
            ' the value.
            Me.columnfuture_inc_name.MaxLength = 100
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that holds the column defaults and the next auto-increment
        ''' id; it becomes part of the table only after Addfuture_inc_tblRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function Newfuture_inc_tblRow() As future_inc_tblRow
            Return CType(Me.NewRow,future_inc_tblRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row the table creates is a future_inc_tblRow, and that makes
        ''' the CType casts in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New future_inc_tblRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(future_inc_tblRow)
        End Function

        ''' <summary>
        ''' The base handler runs first. The typed event is raised only when a handler is attached,
        ''' so no wrapper object is built when nobody listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not(Me.future_inc_tblRowChangedEvent) Is Nothing) Then
                RaiseEvent future_inc_tblRowChanged(Me, New future_inc_tblRowChangeEvent(CType(e.Row,future_inc_tblRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is committed; a handler that throws cancels the change, because
        ''' the base DataTable passes the exception on to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not(Me.future_inc_tblRowChangingEvent) Is Nothing) Then
                RaiseEvent future_inc_tblRowChanging(Me, New future_inc_tblRowChangeEvent(CType(e.Row,future_inc_tblRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row is marked Deleted; its current values can no longer be read, only its
        ''' original ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not(Me.future_inc_tblRowDeletedEvent) Is Nothing) Then
                RaiseEvent future_inc_tblRowDeleted(Me, New future_inc_tblRowChangeEvent(CType(e.Row,future_inc_tblRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not(Me.future_inc_tblRowDeletingEvent) Is Nothing) Then
                RaiseEvent future_inc_tblRowDeleting(Me, New future_inc_tblRowChangeEvent(CType(e.Row,future_inc_tblRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of leaving it in Deleted state as row.Delete
        ''' would, so no pending delete is kept in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub Removefuture_inc_tblRow(ByVal row As future_inc_tblRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Same schema-building and duplicate check as the eme_life_ins_tbls version; only the
        ''' fixed tableTypeName value differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MONEY_BALANCE_PLANNING.moneyDataSet = New MONEY_BALANCE_PLANNING.moneyDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This value names the typed table class a reader should create for the serialized
            ' content.
            attribute2.FixedValue = "future_inc_tblDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Runs only when no byte-identical schema was found under the dataset's target
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class future_pay_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of future_pay_tblRow)
        
        ''' <summary>
        ''' Same build order as future_inc_tbl: name the table, then run InitClass between BeginInit
        ''' and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New
            Me.TableName = "future_pay_tbl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings but not columns or rows. CaseSensitive, Locale and Namespace are set
        ''' only where the source differs from its own dataset, and the source must belong to a
        ''' dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data, and InitVars rebinds
        ''' the column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached id column; it stays Nothing until InitClass or InitVars has set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
    
    End Class
    
End Class
