Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pension_cal_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of pension_cal_tblRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pension_cal_tblRowChanging As pension_cal_tblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pension_cal_tblRowChanged As pension_cal_tblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pension_cal_tblRowDeleting As pension_cal_tblRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event pension_cal_tblRowDeleted As pension_cal_tblRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property employ_pensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemploy_pension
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As pension_cal_tblRow
            Get
                Return CType(Me.Rows(index),pension_cal_tblRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addpension_cal_tblRow(ByVal row As pension_cal_tblRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addpension_cal_tblRow( _
                    ByVal family_no As Integer,  _
                    ByVal fs_type_no As String,  _
                    ByVal pre_mon_base_val As Integer,  _
                    ByVal all_premium_mon As Integer,  _
                    ByVal half_premium_mon As Integer,  _
                    ByVal zero_premium_mon As Integer,  _
                    ByVal qua_premium_mon As Integer,  _
                    ByVal thqua_premium_mon As Integer,  _
                    ByVal join_able_year As Integer,  _
                    ByVal base_pension As Integer,  _
                    ByVal mon_ave As Integer,  _
                    ByVal multi_fact1 As Integer,  _
                    ByVal earnings_153mon As Integer,  _
                    ByVal ave_stand_rem As Integer,  _
                    ByVal multi_fact2 As Integer,  _
                    ByVal earnings_154mon As Integer,  _
                    ByVal val As Integer,  _
                    ByVal slide_mon_ave As Integer,  _
                    ByVal slide_multi_fact1 As Integer,  _
                    ByVal slide_153mon As Integer,  _
                    ByVal slide_ave_stand_rem As Integer,  _
                    ByVal slide_multi_fact2 As Integer,  _
                    ByVal slide_154mon As Integer,  _
                    ByVal slide_val As Integer,  _
                    ByVal employ_pension As Integer,  _
                    ByVal fami_pat_no As Integer) As pension_cal_tblRow
            Dim rowpension_cal_tblRow As pension_cal_tblRow = CType(Me.NewRow,pension_cal_tblRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, family_no, fs_type_no, pre_mon_base_val, all_premium_mon, half_premium_mon, zero_premium_mon, qua_premium_mon, thqua_premium_mon, join_able_year, base_pension, mon_ave, multi_fact1, earnings_153mon, ave_stand_rem, multi_fact2, earnings_154mon, val, slide_mon_ave, slide_multi_fact1, slide_153mon, slide_ave_stand_rem, slide_multi_fact2, slide_154mon, slide_val, employ_pension, fami_pat_no}
            rowpension_cal_tblRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpension_cal_tblRow)
            Return rowpension_cal_tblRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As pension_cal_tblRow
            Return CType(Me.Rows.Find(New Object() {id}),pension_cal_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pension_cal_tblDataTable = CType(MyBase.Clone,pension_cal_tblDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pension_cal_tblDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfs_type_no = MyBase.Columns("fs_type_no")
            Me.columnpre_mon_base_val = MyBase.Columns("pre_mon_base_val")
            Me.columnall_premium_mon = MyBase.Columns("all_premium_mon")
            Me.columnhalf_premium_mon = MyBase.Columns("half_premium_mon")
            Me.columnzero_premium_mon = MyBase.Columns("zero_premium_mon")
            Me.columnqua_premium_mon = MyBase.Columns("qua_premium_mon")
            Me.columnthqua_premium_mon = MyBase.Columns("thqua_premium_mon")
            Me.columnjoin_able_year = MyBase.Columns("join_able_year")
            Me.columnbase_pension = MyBase.Columns("base_pension")
            Me.columnmon_ave = MyBase.Columns("mon_ave")
            Me.columnmulti_fact1 = MyBase.Columns("multi_fact1")
            Me.columnearnings_153mon = MyBase.Columns("earnings_153mon")
            Me.columnave_stand_rem = MyBase.Columns("ave_stand_rem")
            Me.columnmulti_fact2 = MyBase.Columns("multi_fact2")
            Me.columnearnings_154mon = MyBase.Columns("earnings_154mon")
            Me.columnval = MyBase.Columns("val")
            Me.columnslide_mon_ave = MyBase.Columns("slide_mon_ave")
            Me.columnslide_multi_fact1 = MyBase.Columns("slide_multi_fact1")
            Me.columnslide_153mon = MyBase.Columns("slide_153mon")
            Me.columnslide_ave_stand_rem = MyBase.Columns("slide_ave_stand_rem")
            Me.columnslide_multi_fact2 = MyBase.Columns("slide_multi_fact2")
            Me.columnslide_154mon = MyBase.Columns("slide_154mon")
            Me.columnslide_val = MyBase.Columns("slide_val")
            Me.columnemploy_pension = MyBase.Columns("employ_pension")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnfamily_no = New Global.System.Data.DataColumn("family_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfamily_no)
            Me.columnfs_type_no = New Global.System.Data.DataColumn("fs_type_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfs_type_no)
            Me.columnpre_mon_base_val = New Global.System.Data.DataColumn("pre_mon_base_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpre_mon_base_val)
            Me.columnall_premium_mon = New Global.System.Data.DataColumn("all_premium_mon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_premium_mon)
            Me.columnhalf_premium_mon = New Global.System.Data.DataColumn("half_premium_mon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhalf_premium_mon)
            Me.columnzero_premium_mon = New Global.System.Data.DataColumn("zero_premium_mon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzero_premium_mon)
            Me.columnqua_premium_mon = New Global.System.Data.DataColumn("qua_premium_mon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqua_premium_mon)
            Me.columnthqua_premium_mon = New Global.System.Data.DataColumn("thqua_premium_mon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthqua_premium_mon)
            Me.columnjoin_able_year = New Global.System.Data.DataColumn("join_able_year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjoin_able_year)
            Me.columnbase_pension = New Global.System.Data.DataColumn("base_pension", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbase_pension)
            Me.columnmon_ave = New Global.System.Data.DataColumn("mon_ave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon_ave)
            Me.columnmulti_fact1 = New Global.System.Data.DataColumn("multi_fact1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmulti_fact1)
            Me.columnearnings_153mon = New Global.System.Data.DataColumn("earnings_153mon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnearnings_153mon)
            Me.columnave_stand_rem = New Global.System.Data.DataColumn("ave_stand_rem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnave_stand_rem)
            Me.columnmulti_fact2 = New Global.System.Data.DataColumn("multi_fact2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmulti_fact2)
            Me.columnearnings_154mon = New Global.System.Data.DataColumn("earnings_154mon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnearnings_154mon)
            Me.columnval = New Global.System.Data.DataColumn("val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval)
            Me.columnslide_mon_ave = New Global.System.Data.DataColumn("slide_mon_ave", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslide_mon_ave)
            Me.columnslide_multi_fact1 = New Global.System.Data.DataColumn("slide_multi_fact1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslide_multi_fact1)
            Me.columnslide_153mon = New Global.System.Data.DataColumn("slide_153mon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslide_153mon)
            Me.columnslide_ave_stand_rem = New Global.System.Data.DataColumn("slide_ave_stand_rem", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslide_ave_stand_rem)
            Me.columnslide_multi_fact2 = New Global.System.Data.DataColumn("slide_multi_fact2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslide_multi_fact2)
            Me.columnslide_154mon = New Global.System.Data.DataColumn("slide_154mon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslide_154mon)
            Me.columnslide_val = New Global.System.Data.DataColumn("slide_val", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslide_val)
            Me.columnemploy_pension = New Global.System.Data.DataColumn("employ_pension", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemploy_pension)
            Me.columnfami_pat_no = New Global.System.Data.DataColumn("fami_pat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfami_pat_no)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnfs_type_no.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newpension_cal_tblRow() As pension_cal_tblRow
            Return CType(Me.NewRow,pension_cal_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pension_cal_tblRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pension_cal_tblRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pension_cal_tblRowChangedEvent) Is Nothing) Then
                RaiseEvent pension_cal_tblRowChanged(Me, New pension_cal_tblRowChangeEvent(CType(e.Row,pension_cal_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pension_cal_tblRowChangingEvent) Is Nothing) Then
                RaiseEvent pension_cal_tblRowChanging(Me, New pension_cal_tblRowChangeEvent(CType(e.Row,pension_cal_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pension_cal_tblRowDeletedEvent) Is Nothing) Then
                RaiseEvent pension_cal_tblRowDeleted(Me, New pension_cal_tblRowChangeEvent(CType(e.Row,pension_cal_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pension_cal_tblRowDeletingEvent) Is Nothing) Then
                RaiseEvent pension_cal_tblRowDeleting(Me, New pension_cal_tblRowChangeEvent(CType(e.Row,pension_cal_tblRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removepension_cal_tblRow(ByVal row As pension_cal_tblRow)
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
            attribute2.FixedValue = "pension_cal_tblDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class earnings_rate_tblDataTable
        Inherits Global.System.Data.TypedTableBase(Of earnings_rate_tblRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "earnings_rate_tbl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property birth_startColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbirth_start
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property birth_endColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbirth_end
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property earnings_rate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnearnings_rate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property earnings_rate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnearnings_rate2
            End Get
        End Property
        
    End Class
    
End Class
