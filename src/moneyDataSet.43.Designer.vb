Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_house_tbl1DataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_house_tbl1Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event eme_house_tbl1RowDeleting As eme_house_tbl1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.eme_house_tbl1RowDeletingEvent) Is Nothing) Then
                RaiseEvent eme_house_tbl1RowDeleting(Me, New eme_house_tbl1RowChangeEvent(CType(e.Row,eme_house_tbl1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removeeme_house_tbl1Row(ByVal row As eme_house_tbl1Row)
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
            attribute2.FixedValue = "eme_house_tbl1DataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class eme_house_tbl2DataTable
        Inherits Global.System.Data.TypedTableBase(Of eme_house_tbl2Row)

        Private columnid As Global.System.Data.DataColumn

        Private columnfamily_no As Global.System.Data.DataColumn

        Private columnfami_pat_no As Global.System.Data.DataColumn

        Private columnemergency_pat_no As Global.System.Data.DataColumn

        Private columnhouse_no As Global.System.Data.DataColumn

        Private columnhc_type_mno As Global.System.Data.DataColumn

        Private columnreal_estate_no As Global.System.Data.DataColumn

        Private columnhh_item_mno As Global.System.Data.DataColumn

        Private columnsche_year As Global.System.Data.DataColumn

        Private columnsche_loc As Global.System.Data.DataColumn

        Private columnbuild_type_mno1 As Global.System.Data.DataColumn

        Private columnbuild_type_mno2 As Global.System.Data.DataColumn

        Private columnsche_val As Global.System.Data.DataColumn

        Private columndown_payment As Global.System.Data.DataColumn

        Private columnhouse_rep_mno As Global.System.Data.DataColumn

        Private columnpay_year As Global.System.Data.DataColumn

        Private columnwho_aid As Global.System.Data.DataColumn

        Private columnaid_val As Global.System.Data.DataColumn

        Private columnmortgage_rem_rate As Global.System.Data.DataColumn

        Private columnrent_change_mno As Global.System.Data.DataColumn

        Private columnrent As Global.System.Data.DataColumn

        Private columnhousing_costs As Global.System.Data.DataColumn

        Private columnproperty_tax As Global.System.Data.DataColumn

        Private columnparking_fees As Global.System.Data.DataColumn

        Private columncommon_expenses As Global.System.Data.DataColumn

        Private columninsurance As Global.System.Data.DataColumn

        Private columninterest_rate As Global.System.Data.DataColumn

        Private columnall_expenses As Global.System.Data.DataColumn

        Private columnall_val As Global.System.Data.DataColumn

        Private columnhouse_all_val As Global.System.Data.DataColumn

        Private columnhouse_val As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "eme_house_tbl2"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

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
        Public ReadOnly Property emergency_pat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemergency_pat_no
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property house_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhouse_no
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property hc_type_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhc_type_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property real_estate_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreal_estate_no
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property hh_item_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhh_item_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property sche_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsche_year
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property sche_locColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsche_loc
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property build_type_mno1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbuild_type_mno1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property build_type_mno2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbuild_type_mno2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property sche_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsche_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property down_paymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndown_payment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property house_rep_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhouse_rep_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property pay_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpay_year
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property who_aidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwho_aid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property aid_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaid_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property mortgage_rem_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmortgage_rem_rate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property rent_change_mnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrent_change_mno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property rentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrent
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property housing_costsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhousing_costs
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property property_taxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnproperty_tax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property parking_feesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparking_fees
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property common_expensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncommon_expenses
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property insuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsurance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property interest_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterest_rate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property all_expensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnall_expenses
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property all_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnall_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property house_all_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhouse_all_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property house_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhouse_val
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As eme_house_tbl2Row
            Get
                Return CType(Me.Rows(index), eme_house_tbl2Row)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event eme_house_tbl2RowChanging As eme_house_tbl2RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event eme_house_tbl2RowChanged As eme_house_tbl2RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event eme_house_tbl2RowDeleting As eme_house_tbl2RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event eme_house_tbl2RowDeleted As eme_house_tbl2RowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub Addeme_house_tbl2Row(ByVal row As eme_house_tbl2Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function Addeme_house_tbl2Row( _
                    ByVal family_no As Integer, _
                    ByVal fami_pat_no As Integer, _
                    ByVal emergency_pat_no As Integer, _
                    ByVal house_no As Integer, _
                    ByVal hc_type_mno As String, _
                    ByVal real_estate_no As String, _
                    ByVal hh_item_mno As String, _
                    ByVal sche_year As Integer, _
                    ByVal sche_loc As String, _
                    ByVal build_type_mno1 As String, _
                    ByVal build_type_mno2 As String, _
                    ByVal sche_val As Integer, _
                    ByVal down_payment As Integer, _
                    ByVal house_rep_mno As String, _
                    ByVal pay_year As Integer, _
                    ByVal who_aid As String, _
                    ByVal aid_val As Integer, _
                    ByVal mortgage_rem_rate As Integer, _
                    ByVal rent_change_mno As String, _
                    ByVal rent As Integer, _
                    ByVal housing_costs As Integer, _
                    ByVal property_tax As Integer, _
                    ByVal parking_fees As Integer, _
                    ByVal common_expenses As Integer, _
                    ByVal insurance As Integer, _
                    ByVal interest_rate As Decimal, _
                    ByVal all_expenses As Integer, _
                    ByVal all_val As Integer, _
                    ByVal house_all_val As Integer, _
                    ByVal house_val As Integer) As eme_house_tbl2Row
            Dim roweme_house_tbl2Row As eme_house_tbl2Row = CType(Me.NewRow, eme_house_tbl2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fami_pat_no, emergency_pat_no, house_no, hc_type_mno, real_estate_no, hh_item_mno, sche_year, sche_loc, build_type_mno1, build_type_mno2, sche_val, down_payment, house_rep_mno, pay_year, who_aid, aid_val, mortgage_rem_rate, rent_change_mno, rent, housing_costs, property_tax, parking_fees, common_expenses, insurance, interest_rate, all_expenses, all_val, house_all_val, house_val}
            roweme_house_tbl2Row.ItemArray = columnValuesArray
            Me.Rows.Add(roweme_house_tbl2Row)
            Return roweme_house_tbl2Row
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByid(ByVal id As Integer) As eme_house_tbl2Row
            Return CType(Me.Rows.Find(New Object() {id}), eme_house_tbl2Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As eme_house_tbl2DataTable = CType(MyBase.Clone, eme_house_tbl2DataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New eme_house_tbl2DataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
            Me.columnemergency_pat_no = MyBase.Columns("emergency_pat_no")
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
            Me.columnwho_aid = MyBase.Columns("who_aid")
            Me.columnaid_val = MyBase.Columns("aid_val")
            Me.columnmortgage_rem_rate = MyBase.Columns("mortgage_rem_rate")
            Me.columnrent_change_mno = MyBase.Columns("rent_change_mno")
            Me.columnrent = MyBase.Columns("rent")
            Me.columnhousing_costs = MyBase.Columns("housing_costs")
            Me.columnproperty_tax = MyBase.Columns("property_tax")
            Me.columnparking_fees = MyBase.Columns("parking_fees")
            Me.columncommon_expenses = MyBase.Columns("common_expenses")
            Me.columninsurance = MyBase.Columns("insurance")
            Me.columninterest_rate = MyBase.Columns("interest_rate")
            Me.columnall_expenses = MyBase.Columns("all_expenses")
            Me.columnall_val = MyBase.Columns("all_val")
            Me.columnhouse_all_val = MyBase.Columns("house_all_val")
            Me.columnhouse_val = MyBase.Columns("house_val")
        End Sub

    End Class

End Class
