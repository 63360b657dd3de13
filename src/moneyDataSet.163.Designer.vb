Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class fam_pat_tbl3DataTable
        Inherits Global.System.Data.TypedTableBase(Of fam_pat_tbl3Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfamily_no = MyBase.Columns("family_no")
            Me.columnfami_pat_no = MyBase.Columns("fami_pat_no")
            Me.columnpat_name = MyBase.Columns("pat_name")
            Me.columnpat_detail = MyBase.Columns("pat_detail")
            Me.columnbase_date = MyBase.Columns("base_date")
            Me.columnupdate_date = MyBase.Columns("update_date")
            Me.columnclosing_month = MyBase.Columns("closing_month")
            Me.columnall_income = MyBase.Columns("all_income")
            Me.columnall_pay = MyBase.Columns("all_pay")
            Me.columninsert_date = MyBase.Columns("insert_date")
            Me.columnfin_all = MyBase.Columns("fin_all")
            Me.columnreal_state_all = MyBase.Columns("real_state_all")
            Me.columnloan_all = MyBase.Columns("loan_all")
            Me.columnli_ins_all = MyBase.Columns("li_ins_all")
            Me.columnda_ins_all = MyBase.Columns("da_ins_all")
            Me.columnins_all = MyBase.Columns("ins_all")
            Me.columnall_inc_all = MyBase.Columns("all_inc_all")
            Me.columnoth_inc_all = MyBase.Columns("oth_inc_all")
            Me.columndisp_inc_all = MyBase.Columns("disp_inc_all")
            Me.columnre_int_all = MyBase.Columns("re_int_all")
            Me.columntmp_inc_all = MyBase.Columns("tmp_inc_all")
            Me.columnano_inc_all = MyBase.Columns("ano_inc_all")
            Me.columnsoc_ins_all = MyBase.Columns("soc_ins_all")
            Me.columntax_all = MyBase.Columns("tax_all")
            Me.columnpayment_all = MyBase.Columns("payment_all")
            Me.columnhousing_all = MyBase.Columns("housing_all")
            Me.columneducation_all = MyBase.Columns("education_all")
            Me.columnhelp_all = MyBase.Columns("help_all")
            Me.columndurable_goods_all = MyBase.Columns("durable_goods_all")
            Me.columnlesure_all = MyBase.Columns("lesure_all")
            Me.columnsecond_life_all = MyBase.Columns("second_life_all")
            Me.columnli_ins_yearall = MyBase.Columns("li_ins_yearall")
            Me.columnda_ins_yearall = MyBase.Columns("da_ins_yearall")
            Me.columnins_yearall = MyBase.Columns("ins_yearall")
            Me.columnall_inc_yearall = MyBase.Columns("all_inc_yearall")
            Me.columnoth_inc_yearall = MyBase.Columns("oth_inc_yearall")
            Me.columnre_int_yearall = MyBase.Columns("re_int_yearall")
            Me.columntmp_inc_yearall = MyBase.Columns("tmp_inc_yearall")
            Me.columnano_inc_yearall = MyBase.Columns("ano_inc_yearall")
            Me.columnsoc_ins_yearall = MyBase.Columns("soc_ins_yearall")
            Me.columntax_yearall = MyBase.Columns("tax_yearall")
            Me.columndisp_inc_yearall = MyBase.Columns("disp_inc_yearall")
            Me.columneme_re_int_yearall = MyBase.Columns("eme_re_int_yearall")
            Me.columneme_re_int_all = MyBase.Columns("eme_re_int_all")
            Me.columneme_tmp_yearall = MyBase.Columns("eme_tmp_yearall")
            Me.columneme_tmp_all = MyBase.Columns("eme_tmp_all")
            Me.columneme_ano_yearall = MyBase.Columns("eme_ano_yearall")
            Me.columneme_ano_all = MyBase.Columns("eme_ano_all")
            Me.columneme_soc_ins_yearall = MyBase.Columns("eme_soc_ins_yearall")
            Me.columneme_soc_ins_all = MyBase.Columns("eme_soc_ins_all")
            Me.columneme_tax_yearall = MyBase.Columns("eme_tax_yearall")
            Me.columneme_tax_all = MyBase.Columns("eme_tax_all")
            Me.columneme_loan_all = MyBase.Columns("eme_loan_all")
            Me.columneme_life_ins_yearall = MyBase.Columns("eme_life_ins_yearall")
            Me.columneme_life_ins_all = MyBase.Columns("eme_life_ins_all")
            Me.columneme_damege_ins_yearall = MyBase.Columns("eme_damege_ins_yearall")
            Me.columneme_damega_ins_all = MyBase.Columns("eme_damega_ins_all")
            Me.columneme_disp_yearall = MyBase.Columns("eme_disp_yearall")
            Me.columneme_disp_all = MyBase.Columns("eme_disp_all")
            Me.columneme_ins_yearall = MyBase.Columns("eme_ins_yearall")
            Me.columneme_ins_all = MyBase.Columns("eme_ins_all")
            Me.columnpayment_alls = MyBase.Columns("payment_alls")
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
            Me.columnpat_name = New Global.System.Data.DataColumn("pat_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_name)
            Me.columnpat_detail = New Global.System.Data.DataColumn("pat_detail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpat_detail)
            Me.columnbase_date = New Global.System.Data.DataColumn("base_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbase_date)
            Me.columnupdate_date = New Global.System.Data.DataColumn("update_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupdate_date)
            Me.columnclosing_month = New Global.System.Data.DataColumn("closing_month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclosing_month)
            Me.columnall_income = New Global.System.Data.DataColumn("all_income", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_income)
            Me.columnall_pay = New Global.System.Data.DataColumn("all_pay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_pay)
            Me.columninsert_date = New Global.System.Data.DataColumn("insert_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsert_date)
            Me.columnfin_all = New Global.System.Data.DataColumn("fin_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfin_all)
            Me.columnreal_state_all = New Global.System.Data.DataColumn("real_state_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreal_state_all)
            Me.columnloan_all = New Global.System.Data.DataColumn("loan_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloan_all)
            Me.columnli_ins_all = New Global.System.Data.DataColumn("li_ins_all", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnli_ins_all)
            Me.columnda_ins_all = New Global.System.Data.DataColumn("da_ins_all", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnda_ins_all)
            Me.columnins_all = New Global.System.Data.DataColumn("ins_all", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_all)
            Me.columnall_inc_all = New Global.System.Data.DataColumn("all_inc_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_inc_all)
            Me.columnoth_inc_all = New Global.System.Data.DataColumn("oth_inc_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth_inc_all)
            Me.columndisp_inc_all = New Global.System.Data.DataColumn("disp_inc_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisp_inc_all)
            Me.columnre_int_all = New Global.System.Data.DataColumn("re_int_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_int_all)
            Me.columntmp_inc_all = New Global.System.Data.DataColumn("tmp_inc_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmp_inc_all)
            Me.columnano_inc_all = New Global.System.Data.DataColumn("ano_inc_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnano_inc_all)
            Me.columnsoc_ins_all = New Global.System.Data.DataColumn("soc_ins_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsoc_ins_all)
            Me.columntax_all = New Global.System.Data.DataColumn("tax_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax_all)
            Me.columnpayment_all = New Global.System.Data.DataColumn("payment_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment_all)
            Me.columnhousing_all = New Global.System.Data.DataColumn("housing_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhousing_all)
            Me.columneducation_all = New Global.System.Data.DataColumn("education_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneducation_all)
            Me.columnhelp_all = New Global.System.Data.DataColumn("help_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhelp_all)
            Me.columndurable_goods_all = New Global.System.Data.DataColumn("durable_goods_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndurable_goods_all)
            Me.columnlesure_all = New Global.System.Data.DataColumn("lesure_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlesure_all)
            Me.columnsecond_life_all = New Global.System.Data.DataColumn("second_life_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsecond_life_all)
            Me.columnli_ins_yearall = New Global.System.Data.DataColumn("li_ins_yearall", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnli_ins_yearall)
            Me.columnda_ins_yearall = New Global.System.Data.DataColumn("da_ins_yearall", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnda_ins_yearall)
            Me.columnins_yearall = New Global.System.Data.DataColumn("ins_yearall", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnins_yearall)
            Me.columnall_inc_yearall = New Global.System.Data.DataColumn("all_inc_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnall_inc_yearall)
            Me.columnoth_inc_yearall = New Global.System.Data.DataColumn("oth_inc_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth_inc_yearall)
            Me.columnre_int_yearall = New Global.System.Data.DataColumn("re_int_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnre_int_yearall)
            Me.columntmp_inc_yearall = New Global.System.Data.DataColumn("tmp_inc_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmp_inc_yearall)
            Me.columnano_inc_yearall = New Global.System.Data.DataColumn("ano_inc_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnano_inc_yearall)
            Me.columnsoc_ins_yearall = New Global.System.Data.DataColumn("soc_ins_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsoc_ins_yearall)
            Me.columntax_yearall = New Global.System.Data.DataColumn("tax_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax_yearall)
            Me.columndisp_inc_yearall = New Global.System.Data.DataColumn("disp_inc_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisp_inc_yearall)
            Me.columneme_re_int_yearall = New Global.System.Data.DataColumn("eme_re_int_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_re_int_yearall)
            Me.columneme_re_int_all = New Global.System.Data.DataColumn("eme_re_int_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_re_int_all)
            Me.columneme_tmp_yearall = New Global.System.Data.DataColumn("eme_tmp_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_tmp_yearall)
            Me.columneme_tmp_all = New Global.System.Data.DataColumn("eme_tmp_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_tmp_all)
            Me.columneme_ano_yearall = New Global.System.Data.DataColumn("eme_ano_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_ano_yearall)
            Me.columneme_ano_all = New Global.System.Data.DataColumn("eme_ano_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_ano_all)
            Me.columneme_soc_ins_yearall = New Global.System.Data.DataColumn("eme_soc_ins_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_soc_ins_yearall)
            Me.columneme_soc_ins_all = New Global.System.Data.DataColumn("eme_soc_ins_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_soc_ins_all)
            Me.columneme_tax_yearall = New Global.System.Data.DataColumn("eme_tax_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_tax_yearall)
            Me.columneme_tax_all = New Global.System.Data.DataColumn("eme_tax_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_tax_all)
            Me.columneme_loan_all = New Global.System.Data.DataColumn("eme_loan_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_loan_all)
            Me.columneme_life_ins_yearall = New Global.System.Data.DataColumn("eme_life_ins_yearall", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_life_ins_yearall)
            Me.columneme_life_ins_all = New Global.System.Data.DataColumn("eme_life_ins_all", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_life_ins_all)
            Me.columneme_damege_ins_yearall = New Global.System.Data.DataColumn("eme_damege_ins_yearall", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_damege_ins_yearall)
            Me.columneme_damega_ins_all = New Global.System.Data.DataColumn("eme_damega_ins_all", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_damega_ins_all)
            Me.columneme_disp_yearall = New Global.System.Data.DataColumn("eme_disp_yearall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_disp_yearall)
            Me.columneme_disp_all = New Global.System.Data.DataColumn("eme_disp_all", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_disp_all)
            Me.columneme_ins_yearall = New Global.System.Data.DataColumn("eme_ins_yearall", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_ins_yearall)
            Me.columneme_ins_all = New Global.System.Data.DataColumn("eme_ins_all", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneme_ins_all)
            Me.columnpayment_alls = New Global.System.Data.DataColumn("payment_alls", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment_alls)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnpat_name.MaxLength = 100
            Me.columnpat_detail.MaxLength = 100
            Me.columnbase_date.MaxLength = 100
            Me.columnupdate_date.MaxLength = 100
            Me.columnclosing_month.MaxLength = 100
            Me.columninsert_date.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newfam_pat_tbl3Row() As fam_pat_tbl3Row
            Return CType(Me.NewRow,fam_pat_tbl3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New fam_pat_tbl3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(fam_pat_tbl3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.fam_pat_tbl3RowChangedEvent) Is Nothing) Then
                RaiseEvent fam_pat_tbl3RowChanged(Me, New fam_pat_tbl3RowChangeEvent(CType(e.Row,fam_pat_tbl3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.fam_pat_tbl3RowChangingEvent) Is Nothing) Then
                RaiseEvent fam_pat_tbl3RowChanging(Me, New fam_pat_tbl3RowChangeEvent(CType(e.Row,fam_pat_tbl3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.fam_pat_tbl3RowDeletedEvent) Is Nothing) Then
                RaiseEvent fam_pat_tbl3RowDeleted(Me, New fam_pat_tbl3RowChangeEvent(CType(e.Row,fam_pat_tbl3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.fam_pat_tbl3RowDeletingEvent) Is Nothing) Then
                RaiseEvent fam_pat_tbl3RowDeleting(Me, New fam_pat_tbl3RowChangeEvent(CType(e.Row,fam_pat_tbl3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removefam_pat_tbl3Row(ByVal row As fam_pat_tbl3Row)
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
            attribute2.FixedValue = "fam_pat_tbl3DataTable"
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
    Partial Public Class fam_pat_tbl4DataTable
        Inherits Global.System.Data.TypedTableBase(Of fam_pat_tbl4Row)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnfamily_no As Global.System.Data.DataColumn
        
        Private columnfami_pat_no As Global.System.Data.DataColumn
        
        Private columnpat_name As Global.System.Data.DataColumn
        
        Private columnpat_detail As Global.System.Data.DataColumn
        
        Private columnbase_date As Global.System.Data.DataColumn
        
        Private columnupdate_date As Global.System.Data.DataColumn
        
        Private columnclosing_month As Global.System.Data.DataColumn
        
        Private columnall_income As Global.System.Data.DataColumn
        
        Private columnall_pay As Global.System.Data.DataColumn
        
        Private columninsert_date As Global.System.Data.DataColumn
        
        Private columnfin_all As Global.System.Data.DataColumn
        
        Private columnreal_state_all As Global.System.Data.DataColumn
        
        Private columnloan_all As Global.System.Data.DataColumn
        
        Private columnli_ins_all As Global.System.Data.DataColumn
        
        Private columnda_ins_all As Global.System.Data.DataColumn
        
        Private columnins_all As Global.System.Data.DataColumn
        
        Private columnall_inc_all As Global.System.Data.DataColumn
        
        Private columnoth_inc_all As Global.System.Data.DataColumn
        
        Private columndisp_inc_all As Global.System.Data.DataColumn
        
        Private columnre_int_all As Global.System.Data.DataColumn
        
        Private columntmp_inc_all As Global.System.Data.DataColumn
        
        Private columnano_inc_all As Global.System.Data.DataColumn
        
        Private columnsoc_ins_all As Global.System.Data.DataColumn
        
        Private columntax_all As Global.System.Data.DataColumn
        
        Private columnpayment_all As Global.System.Data.DataColumn
        
        Private columnhousing_all As Global.System.Data.DataColumn
        
        Private columneducation_all As Global.System.Data.DataColumn
        
        Private columnhelp_all As Global.System.Data.DataColumn
        
        Private columndurable_goods_all As Global.System.Data.DataColumn
        
        Private columnlesure_all As Global.System.Data.DataColumn
        
        Private columnsecond_life_all As Global.System.Data.DataColumn
        
        Private columnli_ins_yearall As Global.System.Data.DataColumn
        
        Private columnda_ins_yearall As Global.System.Data.DataColumn
        
        Private columnins_yearall As Global.System.Data.DataColumn
        
        Private columnall_inc_yearall As Global.System.Data.DataColumn
        
        Private columnoth_inc_yearall As Global.System.Data.DataColumn
        
        Private columnre_int_yearall As Global.System.Data.DataColumn
        
        Private columntmp_inc_yearall As Global.System.Data.DataColumn
        
        Private columnano_inc_yearall As Global.System.Data.DataColumn
        
        Private columnsoc_ins_yearall As Global.System.Data.DataColumn
        
        Private columntax_yearall As Global.System.Data.DataColumn
        
        Private columndisp_inc_yearall As Global.System.Data.DataColumn
        
        Private columneme_re_int_yearall As Global.System.Data.DataColumn
        
        Private columneme_re_int_all As Global.System.Data.DataColumn
        
        Private columneme_tmp_yearall As Global.System.Data.DataColumn
        
        Private columneme_tmp_all As Global.System.Data.DataColumn
        
        Private columneme_ano_yearall As Global.System.Data.DataColumn
        
        Private columneme_ano_all As Global.System.Data.DataColumn
        
        Private columneme_soc_ins_yearall As Global.System.Data.DataColumn
        
        Private columneme_soc_ins_all As Global.System.Data.DataColumn
        
        Private columneme_tax_yearall As Global.System.Data.DataColumn
        
        Private columneme_tax_all As Global.System.Data.DataColumn
        
        Private columneme_loan_all As Global.System.Data.DataColumn
        
        Private columneme_life_ins_yearall As Global.System.Data.DataColumn
        
        Private columneme_life_ins_all As Global.System.Data.DataColumn
        
        Private columneme_damege_ins_yearall As Global.System.Data.DataColumn
        
        Private columneme_damega_ins_all As Global.System.Data.DataColumn
        
        Private columneme_disp_yearall As Global.System.Data.DataColumn
        
        Private columneme_disp_all As Global.System.Data.DataColumn
        
        Private columneme_ins_yearall As Global.System.Data.DataColumn
        
        Private columneme_ins_all As Global.System.Data.DataColumn
        
        Private columnpayment_alls As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "fam_pat_tbl4"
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
        Public ReadOnly Property family_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfamily_no
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event fam_pat_tbl4RowChanging As fam_pat_tbl4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event fam_pat_tbl4RowChanged As fam_pat_tbl4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event fam_pat_tbl4RowDeleting As fam_pat_tbl4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event fam_pat_tbl4RowDeleted As fam_pat_tbl4RowChangeEventHandler
        
    End Class
    
End Class
