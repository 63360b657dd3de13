' Partial class moneyDataSet holds typed DataTable classes that give each table named column
' accessors, typed row access and typed row events over the standard DataTable machinery. Each
' column object is built once in InitClass and cached in a field. After Clone or deserialization
' produces a table whose columns already exist, InitVars must re-read those fields by column name.
' Rows are created through the overridden NewRowFromBuilder, which is why every cast to the typed
' row class succeeds. GetTypedTableSchema gives XML serialization a schema type for a table and
' adds the dataset schema to the caller's schema set only when an identical one is not already
' there.
Partial Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_damage_ins_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_damage_ins_tblRow)
        
        ''' <summary>
        ''' Returns the cached column object, so callers can read or write this column on a row
        ''' without a lookup by name; it is Nothing until InitClass or InitVars has filled the
        ''' field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property spo_should_sel_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspo_should_sel_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sel_incap_sel_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsel_incap_sel_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property spo_incap_sel_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspo_incap_sel_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Delegates to Rows.Count, which also counts rows marked Deleted until changes are
                ' accepted, so it can differ from the number of rows a user still sees.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eme_damage_ins_tblRow
            Get
                ' The cast cannot fail for rows made by this table, because NewRowFromBuilder
                ' always creates eme_damage_ins_tblRow; an index outside 0 to Count-1 throws from
                ' the underlying row collection.
                Return CType(Me.Rows(index),eme_damage_ins_tblRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised only from the On* overrides below, each after the base
        ''' DataTable has raised its own untyped event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_damage_ins_tblRowChanging As eme_damage_ins_tblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_damage_ins_tblRowChanged As eme_damage_ins_tblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_damage_ins_tblRowDeleting As eme_damage_ins_tblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_damage_ins_tblRowDeleted As eme_damage_ins_tblRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addeme_damage_ins_tblRow(ByVal row As eme_damage_ins_tblRow)
            ' Adds a row obtained from Neweme_damage_ins_tblRow; Rows.Add throws if the row
            ' already belongs to a table or breaks the unique constraint on id.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addeme_damage_ins_tblRow( _
                    ByVal family_no As Integer,  _
                    ByVal fami_pat_no As Integer,  _
                    ByVal eme_damage_ins_no As Integer,  _
                    ByVal da_company_mno As String,  _
                    ByVal da_type_mno As String,  _
                    ByVal cont_fs_no As String,  _
                    ByVal insure_fs_no As String,  _
                    ByVal recipi_fs_no As String,  _
                    ByVal da_tax_mno As String,  _
                    ByVal cont_year As Integer,  _
                    ByVal cont_age As Integer,  _
                    ByVal payment_period As Integer,  _
                    ByVal security_amount As Decimal,  _
                    ByVal annual_premium As Decimal,  _
                    ByVal sel_should_sel_mno As String,  _
                    ByVal spo_should_sel_mno As String,  _
                    ByVal sel_incap_sel_mno As String,  _
                    ByVal spo_incap_sel_mno As String) As eme_damage_ins_tblRow
            ' NewRow already assigns the next auto-increment id to the detached row, before any
            ' other value is set.
            Dim row_eme_damage_ins_tblRow As eme_damage_ins_tblRow = CType(Me.NewRow,eme_damage_ins_tblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, eme_damage_ins_no, da_company_mno, da_type_mno, cont_fs_no, insure_fs_no, recipi_fs_no, da_tax_mno, cont_year, cont_age, payment_period, security_amount, annual_premium, sel_should_sel_mno, spo_should_sel_mno, sel_incap_sel_mno, spo_incap_sel_mno}
            ' Setting ItemArray converts each value to its column type and enforces MaxLength, so
            ' a 101-character string for any text column throws here before the row is added.
            row_eme_damage_ins_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_eme_damage_ins_tblRow)
            ' The returned row is already attached, so later edits to it raise the RowChanging and
            ' RowChanged events of this table.
            Return row_eme_damage_ins_tblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As eme_damage_ins_tblRow
            ' Rows.Find searches the primary key, which exists only because InitClass creates
            ' Constraint1 with the primary-key flag set to true; it returns Nothing when no row
            ' has that id.
            Return CType(Me.Rows.Find(New Object() {id}),eme_damage_ins_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance and copies the column
            ' schema, but not the cached column fields of this class.
            Dim cln As eme_damage_ins_tblDataTable = CType(MyBase.Clone,eme_damage_ins_tblDataTable)
            ' Without this call every xxxColumn property on the clone would return Nothing, since
            ' the fields are only filled by InitClass or InitVars.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Overriding CreateInstance makes Clone and Copy produce this typed class instead of a
            ' plain DataTable.
            Return New eme_damage_ins_tblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds each field to an existing column by name; the names must match those used in
            ' InitClass, and a name that is not found leaves the field Nothing.
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
            Me.columneme_damage_ins_no = MyBase.Columns("eme_damage_ins_no")
            Me.columnda_company_mno = MyBase.Columns("da_company_mno")
            Me.columnda_type_mno = MyBase.Columns("da_type_mno")
            Me.columncont_fs_no = MyBase.Columns("cont_fs_no")
            Me.columninsure_fs_no = MyBase.Columns("insure_fs_no")
            Me.columnrecipi_fs_no = MyBase.Columns("recipi_fs_no")
            Me.columnda_tax_mno = MyBase.Columns("da_tax_mno")
            Me.columncont_year = MyBase.Columns("cont_year")
            Me.columncont_age = MyBase.Columns("cont_age")
            Me.columnpayment_period = MyBase.Columns("payment_period")
            Me.columnsecurity_amount = MyBase.Columns("security_amount")
            Me.columnannual_premium = MyBase.Columns("annual_premium")
            Me.columnsel_should_sel_mno = MyBase.Columns("sel_should_sel_mno")
            Me.columnspo_should_sel_mno = MyBase.Columns("spo_should_sel_mno")
            Me.columnsel_incap_sel_mno = MyBase.Columns("sel_incap_sel_mno")
            Me.columnspo_incap_sel_mno = MyBase.Columns("spo_incap_sel_mno")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes each column's ordinal, which is the order
            ' ItemArray uses in Addeme_damage_ins_tblRow.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnfamily_no = New Global.System.Data.DataColumn("family_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamily_no)
            Me.columnfami_pat_no = New Global.System.Data.DataColumn("fami_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfami_pat_no)
            Me.columneme_damage_ins_no = New Global.System.Data.DataColumn("eme_damage_ins_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_damage_ins_no)
            Me.columnda_company_mno = New Global.System.Data.DataColumn("da_company_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnda_company_mno)
            Me.columnda_type_mno = New Global.System.Data.DataColumn("da_type_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnda_type_mno)
            Me.columncont_fs_no = New Global.System.Data.DataColumn("cont_fs_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_fs_no)
            Me.columninsure_fs_no = New Global.System.Data.DataColumn("insure_fs_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsure_fs_no)
            Me.columnrecipi_fs_no = New Global.System.Data.DataColumn("recipi_fs_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipi_fs_no)
            Me.columnda_tax_mno = New Global.System.Data.DataColumn("da_tax_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnda_tax_mno)
            Me.columncont_year = New Global.System.Data.DataColumn("cont_year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_year)
            Me.columncont_age = New Global.System.Data.DataColumn("cont_age", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_age)
            Me.columnpayment_period = New Global.System.Data.DataColumn("payment_period", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment_period)
            Me.columnsecurity_amount = New Global.System.Data.DataColumn("security_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsecurity_amount)
            Me.columnannual_premium = New Global.System.Data.DataColumn("annual_premium", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnannual_premium)
            Me.columnsel_should_sel_mno = New Global.System.Data.DataColumn("sel_should_sel_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsel_should_sel_mno)
            Me.columnspo_should_sel_mno = New Global.System.Data.DataColumn("spo_should_sel_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspo_should_sel_mno)
            Me.columnsel_incap_sel_mno = New Global.System.Data.DataColumn("sel_incap_sel_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsel_incap_sel_mno)
            Me.columnspo_incap_sel_mno = New Global.System.Data.DataColumn("spo_incap_sel_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspo_incap_sel_mno)
            ' Passing true makes this unique constraint the primary key on id, which is what
            ' Rows.Find in FindByid relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' With seed -1 and step -1, successive new rows get ids -1, -2, -3 and so on, counting
            ' downward.
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            ' A read-only column can be set while the row is detached, but its value cannot be
            ' changed after the row has been added to the table.
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            ' Each text column accepts at most 100 characters; a longer value throws an
            ' ArgumentException on assignment.
            Me.columnda_company_mno.MaxLength = 100
            Me.columnda_type_mno.MaxLength = 100
            Me.columncont_fs_no.MaxLength = 100
            Me.columninsure_fs_no.MaxLength = 100
            Me.columnrecipi_fs_no.MaxLength = 100
            Me.columnda_tax_mno.MaxLength = 100
            Me.columnsel_should_sel_mno.MaxLength = 100
            Me.columnspo_should_sel_mno.MaxLength = 100
            Me.columnsel_incap_sel_mno.MaxLength = 100
            Me.columnspo_incap_sel_mno.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Neweme_damage_ins_tblRow() As eme_damage_ins_tblRow
            ' The returned row is detached: it has its id and default values but is not stored
            ' until passed to Addeme_damage_ins_tblRow.
            Return CType(Me.NewRow,eme_damage_ins_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates comes through this method, so each row is an
            ' eme_damage_ins_tblRow and the typed casts elsewhere hold.
            Return New eme_damage_ins_tblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, so the type reported for its rows
            ' matches the rows NewRowFromBuilder creates.
            Return GetType(eme_damage_ins_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base call comes first, so handlers of the untyped RowChanged event run before
            ' handlers of the typed event; e.Action tells handlers whether the row was added,
            ' changed, committed or rolled back.
            RaiseEvent eme_damage_ins_tblRowChanged(Me, New eme_damage_ins_tblRowChangeEvent(CType(e.Row,eme_damage_ins_tblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is applied, so an exception thrown by a handler propagates
            ' to the code that made the change.
            RaiseEvent eme_damage_ins_tblRowChanging(Me, New eme_damage_ins_tblRowChangeEvent(CType(e.Row,eme_damage_ins_tblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By the time this fires the row is in the Deleted state, so reading its current
            ' values throws; handlers have to ask for the original version.
            RaiseEvent eme_damage_ins_tblRowDeleted(Me, New eme_damage_ins_tblRowChangeEvent(CType(e.Row,eme_damage_ins_tblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised while the row still holds its current values, so handlers can still read them
            ' here.
            RaiseEvent eme_damage_ins_tblRowDeleting(Me, New eme_damage_ins_tblRowChangeEvent(CType(e.Row,eme_damage_ins_tblRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeeme_damage_ins_tblRow(ByVal row As eme_damage_ins_tblRow)
            ' Rows.Remove takes the row out of the collection entirely, unlike Delete, which only
            ' marks it Deleted; a removed row leaves no pending deletion in the table's changes.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type XML serialization uses for this table: a sequence of two
            ' wildcard elements plus two fixed attributes naming the dataset namespace and the
            ' table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its namespace and its serializable schema.
            Dim ds As moneyDataSet = New moneyDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits elements from the W3C XML Schema namespace, so an inline
            ' schema may come before the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue means zero or more such elements,
            ' with no upper limit.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard is in the DiffGram namespace and is required once; it carries
            ' the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            ' Lax processing validates those elements only if a schema for them is known and
            ' otherwise accepts them as they are.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "eme_damage_ins_tblDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole dataset schema is what gets registered with the caller, not one for this
            ' table alone.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If schemas for the same target namespace are already in the set, each is compared
            ' byte for byte with this one so an identical schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serialized once; s1 is then rewound and reused for every comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream hold each candidate schema in turn.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch already proves the schemas differ, so the byte loop is
                        ' skipped.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first unequal byte or at the end of s1; for two
                            ' 100-byte schemas that differ at byte 40, the loop exits with
                            ' s1.Position at 40 rather than 100, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so the type is
                            ' returned without adding the dataset schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent from the set or no schema already in it
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class eme_life_ins_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_life_ins_tblRow)
        
        ''' <summary>
        ''' Sets the table name first, then builds the columns inside BeginInit/EndInit so the table
        ''' finishes its initialization only after the whole schema is in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "eme_life_ins_tbl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table, not its columns or rows; table.DataSet
        ''' must not be Nothing, because each check reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is set only when the source table differs from its dataset;
            ' otherwise this table keeps following whatever dataset it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so a table whose culture name matches
            ' its dataset's, such as both being the same culture, leaves Locale unset here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace follows the same rule: copied only when the source overrides its
            ' dataset's value.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached id column, or Nothing until InitClass or InitVars has filled
                ' the field.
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
        Public ReadOnly Property eme_life_ins_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneme_life_ins_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property li_company_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnli_company_mno
            End Get
        End Property
        
    End Class
    
End Class
