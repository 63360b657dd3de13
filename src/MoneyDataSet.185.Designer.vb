Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_life_ins_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_life_ins_tblRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnfamily_no As Global.System.Data.DataColumn
        
        Private columnfami_pat_no As Global.System.Data.DataColumn
        
        Private columneme_life_ins_no As Global.System.Data.DataColumn
        
        Private columnli_company_mno As Global.System.Data.DataColumn
        
        Private columnli_type_mno As Global.System.Data.DataColumn
        
        Private columncont_fs_no As Global.System.Data.DataColumn
        
        Private columninsure_fs_no As Global.System.Data.DataColumn
        
        Private columnrecipi_fs_no As Global.System.Data.DataColumn
        
        Private columnli_tax_mno As Global.System.Data.DataColumn
        
        Private columncont_year As Global.System.Data.DataColumn
        
        Private columncont_age As Global.System.Data.DataColumn
        
        Private columnpayment_period As Global.System.Data.DataColumn
        
        Private columnsecurity_amount As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_life_ins_tblRowChanging As eme_life_ins_tblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_life_ins_tblRowChanged As eme_life_ins_tblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_life_ins_tblRowDeleting As eme_life_ins_tblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_life_ins_tblRowDeleted As eme_life_ins_tblRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property li_type_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnli_type_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cont_fs_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_fs_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property insure_fs_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsure_fs_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property recipi_fs_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecipi_fs_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property li_tax_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnli_tax_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cont_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cont_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncont_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property payment_periodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayment_period
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property security_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsecurity_amount
            End Get
        End Property
        
        Private columnannual_premium As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property annual_premiumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnannual_premium
            End Get
        End Property
        
        Private columnsel_should_sel_mno As Global.System.Data.DataColumn
        
        Private columnspo_should_sel_mno As Global.System.Data.DataColumn
        
        Private columnsel_incap_sel_mno As Global.System.Data.DataColumn
        
        Private columnspo_incap_sel_mno As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sel_should_sel_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsel_should_sel_mno
            End Get
        End Property
        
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eme_life_ins_tblRow
            Get
                Return CType(Me.Rows(index),eme_life_ins_tblRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addeme_life_ins_tblRow(ByVal row As eme_life_ins_tblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addeme_life_ins_tblRow( _
                    ByVal family_no As Integer,  _
                    ByVal fami_pat_no As Integer,  _
                    ByVal eme_life_ins_no As Integer,  _
                    ByVal li_company_mno As String,  _
                    ByVal li_type_mno As String,  _
                    ByVal cont_fs_no As String,  _
                    ByVal insure_fs_no As String,  _
                    ByVal recipi_fs_no As String,  _
                    ByVal li_tax_mno As String,  _
                    ByVal cont_year As Integer,  _
                    ByVal cont_age As Integer,  _
                    ByVal payment_period As Integer,  _
                    ByVal security_amount As Decimal,  _
                    ByVal annual_premium As Decimal,  _
                    ByVal sel_should_sel_mno As String,  _
                    ByVal spo_should_sel_mno As String,  _
                    ByVal sel_incap_sel_mno As String,  _
                    ByVal spo_incap_sel_mno As String) As eme_life_ins_tblRow
            Dim roweme_life_ins_tblRow As eme_life_ins_tblRow = CType(Me.NewRow,eme_life_ins_tblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, eme_life_ins_no, li_company_mno, li_type_mno, cont_fs_no, insure_fs_no, recipi_fs_no, li_tax_mno, cont_year, cont_age, payment_period, security_amount, annual_premium, sel_should_sel_mno, spo_should_sel_mno, sel_incap_sel_mno, spo_incap_sel_mno}
            roweme_life_ins_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(roweme_life_ins_tblRow)
            Return roweme_life_ins_tblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As eme_life_ins_tblRow
            Return CType(Me.Rows.Find(New Object() {id}),eme_life_ins_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As eme_life_ins_tblDataTable = CType(MyBase.Clone,eme_life_ins_tblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New eme_life_ins_tblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
            Me.columneme_life_ins_no = MyBase.Columns("eme_life_ins_no")
            Me.columnli_company_mno = MyBase.Columns("li_company_mno")
            Me.columnli_type_mno = MyBase.Columns("li_type_mno")
            Me.columncont_fs_no = MyBase.Columns("cont_fs_no")
            Me.columninsure_fs_no = MyBase.Columns("insure_fs_no")
            Me.columnrecipi_fs_no = MyBase.Columns("recipi_fs_no")
            Me.columnli_tax_mno = MyBase.Columns("li_tax_mno")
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
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnfamily_no = New Global.System.Data.DataColumn("family_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamily_no)
            Me.columnfami_pat_no = New Global.System.Data.DataColumn("fami_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfami_pat_no)
            Me.columneme_life_ins_no = New Global.System.Data.DataColumn("eme_life_ins_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_life_ins_no)
            Me.columnli_company_mno = New Global.System.Data.DataColumn("li_company_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnli_company_mno)
            Me.columnli_type_mno = New Global.System.Data.DataColumn("li_type_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnli_type_mno)
            Me.columncont_fs_no = New Global.System.Data.DataColumn("cont_fs_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncont_fs_no)
            Me.columninsure_fs_no = New Global.System.Data.DataColumn("insure_fs_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsure_fs_no)
            Me.columnrecipi_fs_no = New Global.System.Data.DataColumn("recipi_fs_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecipi_fs_no)
            Me.columnli_tax_mno = New Global.System.Data.DataColumn("li_tax_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnli_tax_mno)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnli_company_mno.MaxLength = 100
            Me.columnli_type_mno.MaxLength = 100
            Me.columncont_fs_no.MaxLength = 100
            Me.columninsure_fs_no.MaxLength = 100
            Me.columnrecipi_fs_no.MaxLength = 100
            Me.columnli_tax_mno.MaxLength = 100
            Me.columnsel_should_sel_mno.MaxLength = 100
            Me.columnspo_should_sel_mno.MaxLength = 100
            Me.columnsel_incap_sel_mno.MaxLength = 100
            Me.columnspo_incap_sel_mno.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Neweme_life_ins_tblRow() As eme_life_ins_tblRow
            Return CType(Me.NewRow,eme_life_ins_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New eme_life_ins_tblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(eme_life_ins_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.eme_life_ins_tblRowChangedEvent) Is Nothing) Then
                RaiseEvent eme_life_ins_tblRowChanged(Me, New eme_life_ins_tblRowChangeEvent(CType(e.Row,eme_life_ins_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.eme_life_ins_tblRowChangingEvent) Is Nothing) Then
                RaiseEvent eme_life_ins_tblRowChanging(Me, New eme_life_ins_tblRowChangeEvent(CType(e.Row,eme_life_ins_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.eme_life_ins_tblRowDeletedEvent) Is Nothing) Then
                RaiseEvent eme_life_ins_tblRowDeleted(Me, New eme_life_ins_tblRowChangeEvent(CType(e.Row,eme_life_ins_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.eme_life_ins_tblRowDeletingEvent) Is Nothing) Then
                RaiseEvent eme_life_ins_tblRowDeleting(Me, New eme_life_ins_tblRowChangeEvent(CType(e.Row,eme_life_ins_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeeme_life_ins_tblRow(ByVal row As eme_life_ins_tblRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As moneyDataSet = New moneyDataSet()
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
            attribute2.FixedValue = "eme_life_ins_tblDataTable"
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class relation_mstRow
        Inherits Global.System.Data.DataRow
        
        Private tablerelation_mst As relation_mstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablerelation_mst = CType(Me.Table,relation_mstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation_mno() As Long
            Get
                Return CType(Me(Me.tablerelation_mst.relation_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablerelation_mst.relation_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property relation() As String
            Get
                Try 
                    Return CType(Me(Me.tablerelation_mst.relationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'relation_mst' にある列 'relation' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablerelation_mst.relationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrelationNull() As Boolean
            Return Me.IsNull(Me.tablerelation_mst.relationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrelationNull()
            Me(Me.tablerelation_mst.relationColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sex_mstRow
        Inherits Global.System.Data.DataRow
        
        Private tablesex_mst As sex_mstDataTable
        
    End Class
    
End Class
