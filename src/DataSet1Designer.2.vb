' Defines a typed DataSet with two school tables that have the same shape: a Long key column
' school_mno that counts down from -1 and a school_name column of at most 100 characters. Each
' table's constructor runs InitClass between BeginInit and EndInit to build its columns and
' primary key. InitVars binds the column fields again by name after Clone or deserialization. The
' Add, Find and Remove helpers wrap the Rows collection. NewRowFromBuilder makes every row the
' typed row class, so the casts in those helpers succeed. The first table turns the base row
' events into typed events and supplies an XML schema through GetTypedTableSchema, which adds the
' DataSet's schema to the caller's set only when an identical copy is not already there.
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class school_mst_se1_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of school_mst_se1_1Row)
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base event, and only when at least one handler is
        ''' attached. Handlers get the row cast to the typed row class together with the
        ''' DataRowAction that caused the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst_se1_1RowChanged As school_mst_se1_1RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its values, before the deletion
        ''' takes effect.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst_se1_1RowDeleting As school_mst_se1_1RowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is marked deleted, so a deleted row's current
        ''' values can no longer be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst_se1_1RowDeleted As school_mst_se1_1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addschool_mst_se1_1Row(ByVal row As school_mst_se1_1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addschool_mst_se1_1Row(ByVal school_name As String) As school_mst_se1_1Row
            ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
            ' succeeds.
            Dim rowschool_mst_se1_1Row As school_mst_se1_1Row = CType(Me.NewRow,school_mst_se1_1Row)
            ' Nothing in the school_mno slot leaves that auto-increment column with its next
            ' generated value. The first row added gets -1 and the second gets -2, because the
            ' seed and step are both -1.
            Dim columnValuesArray() As Object = New Object() {Nothing, school_name}
            ' Setting ItemArray checks each value against its column, so a name longer than 100
            ' characters fails here, before anything is added.
            rowschool_mst_se1_1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowschool_mst_se1_1Row)
            Return rowschool_mst_se1_1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByschool_mno(ByVal school_mno As Long) As school_mst_se1_1Row
            ' Find searches by the primary key set in InitClass, which is school_mno alone, and
            ' returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {school_mno}),school_mst_se1_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance and then copies the schema,
            ' which can leave the copy's column fields pointing at columns it does not hold.
            ' InitVars binds them again by name, so school_mnoColumn and school_nameColumn refer
            ' to the clone's own columns.
            Dim cln As school_mst_se1_1DataTable = CType(MyBase.Clone,school_mst_se1_1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs a new empty table of the same type, for
            ' example in Clone, so copies stay typed.
            Return New school_mst_se1_1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnschool_mno = MyBase.Columns("school_mno")
            Me.columnschool_name = MyBase.Columns("school_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The columns are added before the constraint, because the constraint needs school_mno
            ' to already be in the table.
            Me.columnschool_mno = New Global.System.Data.DataColumn("school_mno", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_mno)
            Me.columnschool_name = New Global.System.Data.DataColumn("school_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_name)
            ' The last argument, true, makes school_mno the primary key, which FindByschool_mno
            ' and Rows.Find rely on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnschool_mno}, true))
            Me.columnschool_mno.AutoIncrement = true
            ' Seed -1 with step -1 gives new rows the keys -1, -2, -3 and so on. These stay apart
            ' from any non-negative keys loaded into the table, so the unique constraint does not
            ' fire between the two groups.
            Me.columnschool_mno.AutoIncrementSeed = -1
            Me.columnschool_mno.AutoIncrementStep = -1
            Me.columnschool_mno.AllowDBNull = false
            ' Read-only means the key cannot be reassigned once a row is in the table. Keys only
            ' come from auto-increment or from loading data.
            Me.columnschool_mno.ReadOnly = true
            Me.columnschool_mno.Unique = true
            ' Writing a longer string to school_name throws, so callers must trim or check names
            ' first.
            Me.columnschool_name.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newschool_mst_se1_1Row() As school_mst_se1_1Row
            ' Returns a detached row whose key is already assigned. It joins the table only when
            ' passed to Addschool_mst_se1_1Row.
            Return CType(Me.NewRow,school_mst_se1_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates, including rows made while loading data, goes through
            ' here, so each row is a school_mst_se1_1Row.
            Return New school_mst_se1_1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds row arrays, for example in
            ' Select.
            Return GetType(school_mst_se1_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event runs first, so untyped RowChanged handlers see the change before the
            ' typed event is raised. Event args are built only when a typed handler exists.
            MyBase.OnRowChanged(e)
            If (Not (Me.school_mst_se1_1RowChangedEvent) Is Nothing) Then
                RaiseEvent school_mst_se1_1RowChanged(Me, New school_mst_se1_1RowChangeEvent(CType(e.Row,school_mst_se1_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging runs before the change is committed, so an exception thrown by a handler
            ' reaches the code that changed the row and stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.school_mst_se1_1RowChangingEvent) Is Nothing) Then
                RaiseEvent school_mst_se1_1RowChanging(Me, New school_mst_se1_1RowChangeEvent(CType(e.Row,school_mst_se1_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but for the after-delete notification. Typed handlers
            ' run after the base RowDeleted handlers.
            MyBase.OnRowDeleted(e)
            If (Not (Me.school_mst_se1_1RowDeletedEvent) Is Nothing) Then
                RaiseEvent school_mst_se1_1RowDeleted(Me, New school_mst_se1_1RowChangeEvent(CType(e.Row,school_mst_se1_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Typed RowDeleting handlers run after the base ones but still before the row is
            ' marked deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.school_mst_se1_1RowDeletingEvent) Is Nothing) Then
                RaiseEvent school_mst_se1_1RowDeleting(Me, New school_mst_se1_1RowChangeEvent(CType(e.Row,school_mst_se1_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeschool_mst_se1_1Row(ByVal row As school_mst_se1_1Row)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ' deletion is kept for a later update from the table's changes.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type describes the table as two wildcard parts: any number of XML Schema
            ' elements followed by one diffgram element. It also has fixed attributes naming the
            ' DataSet namespace and this table type.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet1 is made only to read its namespace and its serializable schema.
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands in for an unbounded maxOccurs on the schema wildcard.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            ' MinOccurs of 1 means the diffgram part is required, while the schema part above may
            ' be absent.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "school_mst_se1_1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If the set already holds schemas for this target namespace, each one is compared
            ' byte for byte with this DataSet's schema, so the same schema is not added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' This DataSet's schema is written to s1 once. Each candidate is written into
                    ' s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so that bytes left from a longer
                        ' earlier schema cannot affect the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte loop only
                        ' runs when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the end of s1 or at the first byte that differs.
                            ' With two 500-byte schemas that differ at byte 37, s1.Position stops
                            ' at 38, not 500, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The identical
                            ' schema is already in the set, so the type is returned without adding
                            ' a copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when the method returns early on
                    ' a match.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched exactly. Adding the
            ' schema here lets the set resolve the table type's namespace attribute.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class school_mst_se2_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of school_mst_se2_1Row)
        
        ''' <summary>
        ''' Holds the key column once InitClass or InitVars has set it. school_mnoColumn returns it.
        ''' </summary>
        Private columnschool_mno As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the name column. InitVars binds it again after Clone or deserialization.
        ''' </summary>
        Private columnschool_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the columns and constraint are set up as
            ' one initialization step.
            MyBase.New
            Me.TableName = "school_mst_se2_1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' This constructor copies only table-level settings and no columns or rows. The table
            ' passed in must belong to a DataSet, because its DataSet is read for comparison.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when they differ from the
            ' DataSet's, so values the table inherits from its DataSet stay inherited.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the column fields to them, because InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property school_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschool_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property school_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschool_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As school_mst_se2_1Row
            Get
                ' An index outside 0 to Count-1 throws from the Rows collection. The cast holds
                ' because NewRowFromBuilder makes every row typed.
                Return CType(Me.Rows(index),school_mst_se2_1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addschool_mst_se2_1Row(ByVal row As school_mst_se2_1Row)
            ' Same rules as the first table's Add: the row must not already belong to a table, and
            ' the key must be unique.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addschool_mst_se2_1Row(ByVal school_name As String) As school_mst_se2_1Row
            Dim rowschool_mst_se2_1Row As school_mst_se2_1Row = CType(Me.NewRow,school_mst_se2_1Row)
            ' As in the first table, Nothing lets school_mno take its next auto-increment value of
            ' -1, -2 and so on.
            Dim columnValuesArray() As Object = New Object() {Nothing, school_name}
            rowschool_mst_se2_1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowschool_mst_se2_1Row)
            Return rowschool_mst_se2_1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByschool_mno(ByVal school_mno As Long) As school_mst_se2_1Row
            ' Returns Nothing when no row has the key. The key must be the primary key that
            ' InitClass sets up.
            Return CType(Me.Rows.Find(New Object() {school_mno}),school_mst_se2_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As school_mst_se2_1DataTable = CType(MyBase.Clone,school_mst_se2_1DataTable)
            ' Binds the column fields again on the clone, for the same reason as in the first
            ' table's Clone.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New school_mst_se2_1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds the fields to the columns by name after Clone or deserialization has replaced
            ' the column objects.
            Me.columnschool_mno = MyBase.Columns("school_mno")
            Me.columnschool_name = MyBase.Columns("school_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnschool_mno = New Global.System.Data.DataColumn("school_mno", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_mno)
            Me.columnschool_name = New Global.System.Data.DataColumn("school_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_name)
            ' With isPrimaryKey set to true, school_mno becomes the primary key, which
            ' FindByschool_mno needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnschool_mno}, true))
            Me.columnschool_mno.AutoIncrement = true
            ' Keys count down from -1, as in the first table, so the unique constraint does not
            ' fire between new rows and any non-negative keys already loaded.
            Me.columnschool_mno.AutoIncrementSeed = -1
            Me.columnschool_mno.AutoIncrementStep = -1
            Me.columnschool_mno.AllowDBNull = false
            Me.columnschool_mno.ReadOnly = true
            Me.columnschool_mno.Unique = true
            ' Names longer than 100 characters are rejected when they are written to a row.
            Me.columnschool_name.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newschool_mst_se2_1Row() As school_mst_se2_1Row
            ' Returns a detached row that joins the table only through Addschool_mst_se2_1Row.
            Return CType(Me.NewRow,school_mst_se2_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a school_mst_se2_1Row, which the casts in Item, Find
            ' and the Add helpers depend on.
            Return New school_mst_se2_1Row(builder)
        End Function
        
    End Class
    
End Class
