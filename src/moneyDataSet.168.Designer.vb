Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class house_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of house_tblRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property real_estate_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreal_estate_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property hh_item_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhh_item_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sche_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsche_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sche_locColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsche_loc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property build_type_mno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbuild_type_mno1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property build_type_mno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbuild_type_mno2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sche_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsche_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property down_paymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndown_payment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property house_rep_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhouse_rep_mno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pay_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property interest_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property who_aidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwho_aid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property aid_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaid_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property property_taxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproperty_tax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property parking_feesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparking_fees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property common_expensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncommon_expenses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property insuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property all_expensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnall_expenses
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
        Public ReadOnly Property house_all_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhouse_all_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property house_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhouse_val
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As house_tblRow
            Get
                Return CType(Me.Rows(index),house_tblRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addhouse_tblRow(ByVal row As house_tblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addhouse_tblRow( _
                    ByVal family_no As Integer,  _
                    ByVal fami_pat_no As Integer,  _
                    ByVal house_no As Integer,  _
                    ByVal hc_type_mno As String,  _
                    ByVal real_estate_no As String,  _
                    ByVal hh_item_mno As String,  _
                    ByVal sche_year As Integer,  _
                    ByVal sche_loc As String,  _
                    ByVal build_type_mno1 As String,  _
                    ByVal build_type_mno2 As String,  _
                    ByVal sche_val As Integer,  _
                    ByVal down_payment As Integer,  _
                    ByVal house_rep_mno As String,  _
                    ByVal pay_year As Integer,  _
                    ByVal interest_rate As Decimal,  _
                    ByVal who_aid As String,  _
                    ByVal aid_val As Integer,  _
                    ByVal property_tax As Integer,  _
                    ByVal parking_fees As Integer,  _
                    ByVal common_expenses As Integer,  _
                    ByVal insurance As Integer,  _
                    ByVal all_expenses As Integer,  _
                    ByVal all_val As Integer,  _
                    ByVal house_all_val As Integer,  _
                    ByVal house_val As Integer) As house_tblRow
            Dim rowhouse_tblRow As house_tblRow = CType(Me.NewRow,house_tblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_mno, sche_year, sche_loc, build_type_mno1, build_type_mno2, sche_val, down_payment, house_rep_mno, pay_year, interest_rate, who_aid, aid_val, property_tax, parking_fees, common_expenses, insurance, all_expenses, all_val, house_all_val, house_val}
            rowhouse_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowhouse_tblRow)
            Return rowhouse_tblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As house_tblRow
            Return CType(Me.Rows.Find(New Object() {id}),house_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As house_tblDataTable = CType(MyBase.Clone,house_tblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New house_tblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
            Me.columnhouse_no = MyBase.Columns("house_no")
            Me.columnhc_type_mno = MyBase.Columns("hc_type_mno")
            Me.columnreal_estate_no = MyBase.Columns("real_estate_no")
            Me.columnhh_item_mno = MyBase.Columns("hh_item_mno")
            Me.columnsche_year = MyBase.Columns("sche_year")
            Me.columnsche_loc = MyBase.Columns("sche_loc")
            Me.columnbuild_type_mno1 = MyBase.Columns("build_type_mno1")
            Me.columnbuild_type_mno2 = MyBase.Columns("build_type_mno2")
            Me.columnsche_val = MyBase.Columns("sche_val")
            Me.columndown_payment = MyBase.Columns("down_payment")
            Me.columnhouse_rep_mno = MyBase.Columns("house_rep_mno")
            Me.columnpay_year = MyBase.Columns("pay_year")
            Me.columninterest_rate = MyBase.Columns("interest_rate")
            Me.columnwho_aid = MyBase.Columns("who_aid")
            Me.columnaid_val = MyBase.Columns("aid_val")
            Me.columnproperty_tax = MyBase.Columns("property_tax")
            Me.columnparking_fees = MyBase.Columns("parking_fees")
            Me.columncommon_expenses = MyBase.Columns("common_expenses")
            Me.columninsurance = MyBase.Columns("insurance")
            Me.columnall_expenses = MyBase.Columns("all_expenses")
            Me.columnall_val = MyBase.Columns("all_val")
            Me.columnhouse_all_val = MyBase.Columns("house_all_val")
            Me.columnhouse_val = MyBase.Columns("house_val")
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
            Me.columnhouse_no = New Global.System.Data.DataColumn("house_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhouse_no)
            Me.columnhc_type_mno = New Global.System.Data.DataColumn("hc_type_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhc_type_mno)
            Me.columnreal_estate_no = New Global.System.Data.DataColumn("real_estate_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreal_estate_no)
            Me.columnhh_item_mno = New Global.System.Data.DataColumn("hh_item_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhh_item_mno)
            Me.columnsche_year = New Global.System.Data.DataColumn("sche_year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsche_year)
            Me.columnsche_loc = New Global.System.Data.DataColumn("sche_loc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsche_loc)
            Me.columnbuild_type_mno1 = New Global.System.Data.DataColumn("build_type_mno1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbuild_type_mno1)
            Me.columnbuild_type_mno2 = New Global.System.Data.DataColumn("build_type_mno2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbuild_type_mno2)
            Me.columnsche_val = New Global.System.Data.DataColumn("sche_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsche_val)
            Me.columndown_payment = New Global.System.Data.DataColumn("down_payment", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndown_payment)
            Me.columnhouse_rep_mno = New Global.System.Data.DataColumn("house_rep_mno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhouse_rep_mno)
            Me.columnpay_year = New Global.System.Data.DataColumn("pay_year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_year)
            Me.columninterest_rate = New Global.System.Data.DataColumn("interest_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest_rate)
            Me.columnwho_aid = New Global.System.Data.DataColumn("who_aid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwho_aid)
            Me.columnaid_val = New Global.System.Data.DataColumn("aid_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaid_val)
            Me.columnproperty_tax = New Global.System.Data.DataColumn("property_tax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnproperty_tax)
            Me.columnparking_fees = New Global.System.Data.DataColumn("parking_fees", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparking_fees)
            Me.columncommon_expenses = New Global.System.Data.DataColumn("common_expenses", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncommon_expenses)
            Me.columninsurance = New Global.System.Data.DataColumn("insurance", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsurance)
            Me.columnall_expenses = New Global.System.Data.DataColumn("all_expenses", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_expenses)
            Me.columnall_val = New Global.System.Data.DataColumn("all_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_val)
            Me.columnhouse_all_val = New Global.System.Data.DataColumn("house_all_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhouse_all_val)
            Me.columnhouse_val = New Global.System.Data.DataColumn("house_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhouse_val)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnhc_type_mno.MaxLength = 100
            Me.columnreal_estate_no.MaxLength = 100
            Me.columnhh_item_mno.MaxLength = 100
            Me.columnsche_loc.MaxLength = 100
            Me.columnbuild_type_mno1.MaxLength = 100
            Me.columnbuild_type_mno2.MaxLength = 100
            Me.columnhouse_rep_mno.MaxLength = 100
            Me.columnwho_aid.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newhouse_tblRow() As house_tblRow
            Return CType(Me.NewRow,house_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New house_tblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(house_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.house_tblRowChangedEvent) Is Nothing) Then
                RaiseEvent house_tblRowChanged(Me, New house_tblRowChangeEvent(CType(e.Row,house_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.house_tblRowChangingEvent) Is Nothing) Then
                RaiseEvent house_tblRowChanging(Me, New house_tblRowChangeEvent(CType(e.Row,house_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.house_tblRowDeletedEvent) Is Nothing) Then
                RaiseEvent house_tblRowDeleted(Me, New house_tblRowChangeEvent(CType(e.Row,house_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.house_tblRowDeletingEvent) Is Nothing) Then
                RaiseEvent house_tblRowDeleting(Me, New house_tblRowChangeEvent(CType(e.Row,house_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removehouse_tblRow(ByVal row As house_tblRow)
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
            attribute2.FixedValue = "house_tblDataTable"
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
    
End Class
