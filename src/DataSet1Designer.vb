' Defines typed in-memory tables for DataSet1. Each table holds school rows with a long key,
' school_mno, and a text column, school_name. A table builds its columns and key constraint once
' when it is constructed, and binds its column fields again by name whenever it is cloned or
' deserialized, so the typed accessors and lookups keep pointing at live columns. Add, find and
' remove calls go straight to the underlying Rows collection. The row-change overrides forward
' base notifications to typed events that carry the cast row. GetTypedTableSchema describes a
' table for XML serialization and adds the DataSet's schema to the caller's schema set unless an
' identical serialized copy is already there.
Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class school_mst3_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of school_mst3_1Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst3_1RowChanged As school_mst3_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst3_1RowDeleting As school_mst3_1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst3_1RowDeleted As school_mst3_1RowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from Newschool_mst3_1Row on this table and must not already be in a
        ''' table. Rows.Add rejects rows that belong elsewhere and enforces the unique key on
        ''' school_mno.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addschool_mst3_1Row(ByVal row As school_mst3_1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addschool_mst3_1Row(ByVal school_name As String) As school_mst3_1Row
            Dim rowschool_mst3_1Row As school_mst3_1Row = CType(Me.NewRow,school_mst3_1Row)
            ' Nothing in the first slot leaves school_mno at its auto-increment value, and the
            ' column is read-only, so no value is assigned to it here. On an empty table, two
            ' calls give keys -1 and then -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, school_name}
            rowschool_mst3_1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowschool_mst3_1Row)
            Return rowschool_mst3_1Row
        End Function
        
        ''' <summary>
        ''' Rows.Find works because the constraint in InitClass marks school_mno as the primary key.
        ''' It returns Nothing when no row has that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByschool_mno(ByVal school_mno As Long) As school_mst3_1Row
            Return CType(Me.Rows.Find(New Object() {school_mno}),school_mst3_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the copy through CreateInstance and then copies the schema into
            ' it.
            Dim cln As school_mst3_1DataTable = CType(MyBase.Clone,school_mst3_1DataTable)
            ' Rebinds the column fields to the clone's own columns, so its typed accessors and
            ' FindByschool_mno do not refer to this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New school_mst3_1DataTable()
        End Function
        
        ''' <summary>
        ''' Looks up the column fields by name after the schema was restored from elsewhere, such as
        ''' a clone or deserialization. A missing column leaves its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnschool_mno = MyBase.Columns("school_mno")
            Me.columnschool_name = MyBase.Columns("school_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Runs only from the public constructor. Column order matters: school_mno is index 0
            ' and school_name is index 1, which is the order that the ItemArray in
            ' Addschool_mst3_1Row relies on.
            Me.columnschool_mno = New Global.System.Data.DataColumn("school_mno", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_mno)
            Me.columnschool_name = New Global.System.Data.DataColumn("school_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_name)
            ' The final true makes this unique constraint the table's primary key, which Rows.Find
            ' needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnschool_mno}, true))
            Me.columnschool_mno.AutoIncrement = true
            ' With seed -1 and step -1, new keys run -1, -2, -3 and so on. Locally created keys
            ' therefore stay negative and apart from any positive values loaded into the table.
            Me.columnschool_mno.AutoIncrementSeed = -1
            Me.columnschool_mno.AutoIncrementStep = -1
            Me.columnschool_mno.AllowDBNull = false
            ' After a row is added, assigning school_mno throws, so keys come only from the
            ' auto-increment sequence or from loaded data.
            Me.columnschool_mno.ReadOnly = true
            Me.columnschool_mno.Unique = true
            ' Assigning a string longer than 100 characters to school_name throws instead of
            ' truncating.
            Me.columnschool_name.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newschool_mst3_1Row() As school_mst3_1Row
            Return CType(Me.NewRow,school_mst3_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New school_mst3_1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(school_mst3_1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first so that untyped RowChanged handlers fire before the typed
            ' event. The typed event arguments are built only when the implicit backing delegate
            ' shows a subscriber.
            MyBase.OnRowChanged(e)
            If (Not (Me.school_mst3_1RowChangedEvent) Is Nothing) Then
                RaiseEvent school_mst3_1RowChanged(Me, New school_mst3_1RowChangeEvent(CType(e.Row,school_mst3_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order as OnRowChanged: base notification first, then the typed event with the
            ' row cast to school_mst3_1Row and the original action.
            MyBase.OnRowChanging(e)
            If (Not (Me.school_mst3_1RowChangingEvent) Is Nothing) Then
                RaiseEvent school_mst3_1RowChanging(Me, New school_mst3_1RowChangeEvent(CType(e.Row,school_mst3_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row passed here is already in the Deleted state, so handlers that read its
            ' current values get an exception. They need the Original version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.school_mst3_1RowDeletedEvent) Is Nothing) Then
                RaiseEvent school_mst3_1RowDeleted(Me, New school_mst3_1RowChangeEvent(CType(e.Row,school_mst3_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fires before the delete takes effect, while the row's current values can still be
            ' read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.school_mst3_1RowDeletingEvent) Is Nothing) Then
                RaiseEvent school_mst3_1RowDeleting(Me, New school_mst3_1RowChangeEvent(CType(e.Row,school_mst3_1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeschool_mst3_1Row(ByVal row As school_mst3_1Row)
            ' Rows.Remove takes the row out of the table entirely, not just marking it Deleted. A
            ' later update through a data adapter therefore has nothing to delete for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type is a sequence of two wildcards plus two fixed attributes, which
            ' lets XML serialization embed the table as schema plus diffgram content.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits zero or more elements from the XML Schema namespace,
            ' validated laxly. This is where the schema itself is written.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the namespace attribute to the DataSet's namespace ties the serialized table
            ' to DataSet1's schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "school_mst3_1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema must end up in xs so that the wildcard content above can be
            ' resolved.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Each schema already registered under the same target namespace is serialized and
                ' compared byte by byte with dsSchema, to avoid adding a duplicate.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each candidate keeps bytes from the previous schema
                        ' out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time while the bytes match.
                            ' Reaching the end of s1 is taken as a match, and the type is returned
                            ' without adding dsSchema.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit path, including the early Return inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for that namespace or no candidate matched, so
            ' dsSchema is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class school_mst3_2DataTable
        Inherits Global.System.Data.TypedTableBase(Of school_mst3_2Row)
        
        ''' <summary>
        ''' The column fields are bound in InitClass or InitVars and are read by the Column
        ''' properties and by Addschool_mst3_2Row's ItemArray order.
        ''' </summary>
        Private columnschool_mno As Global.System.Data.DataColumn
        
        Private columnschool_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass, so the columns and the key constraint are
            ' set up together before the table is used.
            MyBase.New
            Me.TableName = "school_mst3_2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only those table-level settings that differ from the owning DataSet's, so the
        ''' others keep following the DataSet. The table must belong to a DataSet because
        ''' table.DataSet is dereferenced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, not by object identity.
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
            ' The base constructor restores the columns and rows from the serialized data.
            ' InitVars then binds the fields to those restored columns instead of building new
            ' ones.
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
        
        ''' <summary>
        ''' Hidden from property browsers. It returns the live row count, which includes rows in the
        ''' Deleted state that have not been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As school_mst3_2Row
            Get
                ' The index is positional in Rows. An out-of-range index throws, and the cast
                ' relies on NewRowFromBuilder creating school_mst3_2Row instances.
                Return CType(Me.Rows(index),school_mst3_2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst3_2RowChanging As school_mst3_2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst3_2RowChanged As school_mst3_2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst3_2RowDeleting As school_mst3_2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event school_mst3_2RowDeleted As school_mst3_2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addschool_mst3_2Row(ByVal row As school_mst3_2Row)
            ' Same rules as in the first table: the row must come from this table and must not
            ' already be attached, and its key must be unique.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addschool_mst3_2Row(ByVal school_name As String) As school_mst3_2Row
            Dim rowschool_mst3_2Row As school_mst3_2Row = CType(Me.NewRow,school_mst3_2Row)
            ' Nothing keeps the auto-increment key, so the first rows added get -1, then -2, and
            ' school_name fills index 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, school_name}
            rowschool_mst3_2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowschool_mst3_2Row)
            Return rowschool_mst3_2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByschool_mno(ByVal school_mno As Long) As school_mst3_2Row
            ' Relies on the primary key set in InitClass and returns Nothing when the key is
            ' absent.
            Return CType(Me.Rows.Find(New Object() {school_mno}),school_mst3_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The copy gets its schema from the base clone. InitVars then makes its fields point
            ' to its own columns.
            Dim cln As school_mst3_2DataTable = CType(MyBase.Clone,school_mst3_2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base Clone and by copy operations to produce an instance of this typed
            ' class rather than a plain DataTable.
            Return New school_mst3_2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds by column name. It runs after deserialization and cloning, when InitClass has
            ' not built the columns.
            Me.columnschool_mno = MyBase.Columns("school_mno")
            Me.columnschool_name = MyBase.Columns("school_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Same layout as the first table: school_mno first and school_name second. The
            ' ItemArray order in Addschool_mst3_2Row depends on this.
            Me.columnschool_mno = New Global.System.Data.DataColumn("school_mno", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_mno)
            Me.columnschool_name = New Global.System.Data.DataColumn("school_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_name)
            ' The true argument makes school_mno the primary key, which FindByschool_mno requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnschool_mno}, true))
            Me.columnschool_mno.AutoIncrement = true
            ' Keys count down from -1 in steps of -1, so locally added rows get -1, -2, -3 and
            ' never take a positive value.
            Me.columnschool_mno.AutoIncrementSeed = -1
            Me.columnschool_mno.AutoIncrementStep = -1
            Me.columnschool_mno.AllowDBNull = false
            ' Once a row is attached, its key cannot be reassigned.
            Me.columnschool_mno.ReadOnly = true
            Me.columnschool_mno.Unique = true
            ' Longer names throw when assigned.
            Me.columnschool_name.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newschool_mst3_2Row() As school_mst3_2Row
            ' The row stays detached until it is passed to Addschool_mst3_2Row.
            Return CType(Me.NewRow,school_mst3_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow produce school_mst3_2Row instances, which every typed cast in this
            ' class assumes.
            Return New school_mst3_2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it allocates typed row arrays.
            Return GetType(school_mst3_2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first. The typed event is raised only when the backing
            ' delegate has subscribers, with the row cast and the action passed through unchanged.
            MyBase.OnRowChanged(e)
            If (Not (Me.school_mst3_2RowChangedEvent) Is Nothing) Then
                RaiseEvent school_mst3_2RowChanged(Me, New school_mst3_2RowChangeEvent(CType(e.Row,school_mst3_2Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
