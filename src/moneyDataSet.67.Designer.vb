Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class disurv_mstDataTable
        Inherits Global.System.Data.TypedTableBase(Of disurv_mstRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property surv_chi2_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurv_chi2_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property surv_elderlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurv_elderly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_base_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_base_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_chi1_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_chi1_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_chi2_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_chi2_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_add_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_add_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property surv_emp1_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurv_emp1_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property surv_emp2_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurv_emp2_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property surv_emp3_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurv_emp3_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property surv_emp4_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurv_emp4_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property surv_emp5_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurv_emp5_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property surv_emp6_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurv_emp6_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_base2_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_base2_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_emp1_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_emp1_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_emp2_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_emp2_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_emp3_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_emp3_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_emp4_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_emp4_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_emp5_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_emp5_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_emp6_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_emp6_val
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_emp7_valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_emp7_val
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As disurv_mstRow
            Get
                Return CType(Me.Rows(index),disurv_mstRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Adddisurv_mstRow(ByVal row As disurv_mstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Adddisurv_mstRow( _
                    ByVal disurv_mno As Integer,  _
                    ByVal surv_base_val As Integer,  _
                    ByVal surv_chi1_val As Integer,  _
                    ByVal surv_chi2_val As Integer,  _
                    ByVal surv_elderly As Integer,  _
                    ByVal dis_base_val As Integer,  _
                    ByVal dis_chi1_val As Integer,  _
                    ByVal dis_chi2_val As Integer,  _
                    ByVal dis_add_val As Integer,  _
                    ByVal surv_emp1_val As Decimal,  _
                    ByVal surv_emp2_val As Decimal,  _
                    ByVal surv_emp3_val As Decimal,  _
                    ByVal surv_emp4_val As Decimal,  _
                    ByVal surv_emp5_val As Decimal,  _
                    ByVal surv_emp6_val As Decimal,  _
                    ByVal dis_base2_val As Decimal,  _
                    ByVal dis_emp1_val As Decimal,  _
                    ByVal dis_emp2_val As Decimal,  _
                    ByVal dis_emp3_val As Decimal,  _
                    ByVal dis_emp4_val As Decimal,  _
                    ByVal dis_emp5_val As Decimal,  _
                    ByVal dis_emp6_val As Decimal,  _
                    ByVal dis_emp7_val As Decimal) As disurv_mstRow
            Dim disurv_mstRowObj As disurv_mstRow = CType(Me.NewRow,disurv_mstRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, disurv_mno, surv_base_val, surv_chi1_val, surv_chi2_val, surv_elderly, dis_base_val, dis_chi1_val, dis_chi2_val, dis_add_val, surv_emp1_val, surv_emp2_val, surv_emp3_val, surv_emp4_val, surv_emp5_val, surv_emp6_val, dis_base2_val, dis_emp1_val, dis_emp2_val, dis_emp3_val, dis_emp4_val, dis_emp5_val, dis_emp6_val, dis_emp7_val}
            disurv_mstRowObj.ItemArray = columnValuesArray
            Me.Rows.Add(disurv_mstRowObj)
            Return disurv_mstRowObj
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As disurv_mstRow
            Return CType(Me.Rows.Find(New Object() {id}),disurv_mstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As disurv_mstDataTable = CType(MyBase.Clone,disurv_mstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New disurv_mstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columndisurv_mno = MyBase.Columns("disurv_mno")
            Me.columnsurv_base_val = MyBase.Columns("surv_base_val")
            Me.columnsurv_chi1_val = MyBase.Columns("surv_chi1_val")
            Me.columnsurv_chi2_val = MyBase.Columns("surv_chi2_val")
            Me.columnsurv_elderly = MyBase.Columns("surv_elderly")
            Me.columndis_base_val = MyBase.Columns("dis_base_val")
            Me.columndis_chi1_val = MyBase.Columns("dis_chi1_val")
            Me.columndis_chi2_val = MyBase.Columns("dis_chi2_val")
            Me.columndis_add_val = MyBase.Columns("dis_add_val")
            Me.columnsurv_emp1_val = MyBase.Columns("surv_emp1_val")
            Me.columnsurv_emp2_val = MyBase.Columns("surv_emp2_val")
            Me.columnsurv_emp3_val = MyBase.Columns("surv_emp3_val")
            Me.columnsurv_emp4_val = MyBase.Columns("surv_emp4_val")
            Me.columnsurv_emp5_val = MyBase.Columns("surv_emp5_val")
            Me.columnsurv_emp6_val = MyBase.Columns("surv_emp6_val")
            Me.columndis_base2_val = MyBase.Columns("dis_base2_val")
            Me.columndis_emp1_val = MyBase.Columns("dis_emp1_val")
            Me.columndis_emp2_val = MyBase.Columns("dis_emp2_val")
            Me.columndis_emp3_val = MyBase.Columns("dis_emp3_val")
            Me.columndis_emp4_val = MyBase.Columns("dis_emp4_val")
            Me.columndis_emp5_val = MyBase.Columns("dis_emp5_val")
            Me.columndis_emp6_val = MyBase.Columns("dis_emp6_val")
            Me.columndis_emp7_val = MyBase.Columns("dis_emp7_val")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columndisurv_mno = New Global.System.Data.DataColumn("disurv_mno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisurv_mno)
            Me.columnsurv_base_val = New Global.System.Data.DataColumn("surv_base_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_base_val)
            Me.columnsurv_chi1_val = New Global.System.Data.DataColumn("surv_chi1_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_chi1_val)
            Me.columnsurv_chi2_val = New Global.System.Data.DataColumn("surv_chi2_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_chi2_val)
            Me.columnsurv_elderly = New Global.System.Data.DataColumn("surv_elderly", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_elderly)
            Me.columndis_base_val = New Global.System.Data.DataColumn("dis_base_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_base_val)
            Me.columndis_chi1_val = New Global.System.Data.DataColumn("dis_chi1_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_chi1_val)
            Me.columndis_chi2_val = New Global.System.Data.DataColumn("dis_chi2_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_chi2_val)
            Me.columndis_add_val = New Global.System.Data.DataColumn("dis_add_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_add_val)
            Me.columnsurv_emp1_val = New Global.System.Data.DataColumn("surv_emp1_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_emp1_val)
            Me.columnsurv_emp2_val = New Global.System.Data.DataColumn("surv_emp2_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_emp2_val)
            Me.columnsurv_emp3_val = New Global.System.Data.DataColumn("surv_emp3_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_emp3_val)
            Me.columnsurv_emp4_val = New Global.System.Data.DataColumn("surv_emp4_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_emp4_val)
            Me.columnsurv_emp5_val = New Global.System.Data.DataColumn("surv_emp5_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_emp5_val)
            Me.columnsurv_emp6_val = New Global.System.Data.DataColumn("surv_emp6_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurv_emp6_val)
            Me.columndis_base2_val = New Global.System.Data.DataColumn("dis_base2_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_base2_val)
            Me.columndis_emp1_val = New Global.System.Data.DataColumn("dis_emp1_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_emp1_val)
            Me.columndis_emp2_val = New Global.System.Data.DataColumn("dis_emp2_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_emp2_val)
            Me.columndis_emp3_val = New Global.System.Data.DataColumn("dis_emp3_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_emp3_val)
            Me.columndis_emp4_val = New Global.System.Data.DataColumn("dis_emp4_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_emp4_val)
            Me.columndis_emp5_val = New Global.System.Data.DataColumn("dis_emp5_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_emp5_val)
            Me.columndis_emp6_val = New Global.System.Data.DataColumn("dis_emp6_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_emp6_val)
            Me.columndis_emp7_val = New Global.System.Data.DataColumn("dis_emp7_val", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_emp7_val)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdisurv_mstRow() As disurv_mstRow
            Return CType(Me.NewRow,disurv_mstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New disurv_mstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(disurv_mstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.disurv_mstRowChangedEvent) Is Nothing) Then
                RaiseEvent disurv_mstRowChanged(Me, New disurv_mstRowChangeEvent(CType(e.Row,disurv_mstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.disurv_mstRowChangingEvent) Is Nothing) Then
                RaiseEvent disurv_mstRowChanging(Me, New disurv_mstRowChangeEvent(CType(e.Row,disurv_mstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.disurv_mstRowDeletedEvent) Is Nothing) Then
                RaiseEvent disurv_mstRowDeleted(Me, New disurv_mstRowChangeEvent(CType(e.Row,disurv_mstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.disurv_mstRowDeletingEvent) Is Nothing) Then
                RaiseEvent disurv_mstRowDeleting(Me, New disurv_mstRowChangeEvent(CType(e.Row,disurv_mstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedisurv_mstRow(ByVal row As disurv_mstRow)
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
            attribute2.FixedValue = "disurv_mstDataTable"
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
