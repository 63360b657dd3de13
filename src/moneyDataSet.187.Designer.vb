Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class payment_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tablepayment_tbl As payment_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property line_news_cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepayment_tbl.line_news_costColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'payment_tbl' にある列 'line_news_cost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepayment_tbl.line_news_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property conv_goods_cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepayment_tbl.conv_goods_costColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'payment_tbl' にある列 'conv_goods_cost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepayment_tbl.conv_goods_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medical_cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepayment_tbl.medical_costColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'payment_tbl' にある列 'medical_cost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepayment_tbl.medical_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unexplained_cost() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepayment_tbl.unexplained_costColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'payment_tbl' にある列 'unexplained_cost' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablepayment_tbl.unexplained_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tablepayment_tbl.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tablepayment_tbl.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tablepayment_tbl.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tablepayment_tbl.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispayment_noNull() As Boolean
            Return Me.IsNull(Me.tablepayment_tbl.payment_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpayment_noNull()
            Me(Me.tablepayment_tbl.payment_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfood_budgetNull() As Boolean
            Return Me.IsNull(Me.tablepayment_tbl.food_budgetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfood_budgetNull()
            Me(Me.tablepayment_tbl.food_budgetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isutilities_costNull() As Boolean
            Return Me.IsNull(Me.tablepayment_tbl.utilities_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setutilities_costNull()
            Me(Me.tablepayment_tbl.utilities_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isline_news_costNull() As Boolean
            Return Me.IsNull(Me.tablepayment_tbl.line_news_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setline_news_costNull()
            Me(Me.tablepayment_tbl.line_news_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isconv_goods_costNull() As Boolean
            Return Me.IsNull(Me.tablepayment_tbl.conv_goods_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setconv_goods_costNull()
            Me(Me.tablepayment_tbl.conv_goods_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismedical_costNull() As Boolean
            Return Me.IsNull(Me.tablepayment_tbl.medical_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmedical_costNull()
            Me(Me.tablepayment_tbl.medical_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isunexplained_costNull() As Boolean
            Return Me.IsNull(Me.tablepayment_tbl.unexplained_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setunexplained_costNull()
            Me(Me.tablepayment_tbl.unexplained_costColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class real_estate_tblRow
        Inherits Global.System.Data.DataRow
        
        Private tablereal_estate_tbl As real_estate_tblDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablereal_estate_tbl = CType(Me.Table,real_estate_tblDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablereal_estate_tbl.idColumn),Integer)
            End Get
            Set
                Me(Me.tablereal_estate_tbl.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property real_estate_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.real_estate_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'real_estate_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.real_estate_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property real_estate_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.real_estate_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'real_estate_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.real_estate_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property house_inv_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.house_inv_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'house_inv_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.house_inv_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nominee() As String
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.nomineeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'nominee' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.nomineeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property get_case() As String
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.get_caseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'get_case' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.get_caseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property land_address() As String
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.land_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'land_address' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.land_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property land_area() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.land_areaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'land_area' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.land_areaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property era_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.era_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'era_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.era_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property get_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.get_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'get_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.get_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _structure() As String
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.structureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'structure' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.structureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property land_get_price() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.land_get_priceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'land_get_price' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.land_get_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property land_current_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.land_current_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'land_current_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.land_current_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property land_tax_ass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.land_tax_assColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'land_tax_ass' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.land_tax_assColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property land_kotei_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.land_kotei_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'land_kotei_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.land_kotei_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property build_get_price() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.build_get_priceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'build_get_price' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.build_get_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property build_current_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.build_current_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'build_current_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.build_current_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property build_souzoku_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.build_souzoku_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'build_souzoku_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.build_souzoku_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property build_kotei_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablereal_estate_tbl.build_kotei_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'real_estate_tbl' にある列 'build_kotei_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablereal_estate_tbl.build_kotei_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tablereal_estate_tbl.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tablereal_estate_tbl.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tablereal_estate_tbl.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tablereal_estate_tbl.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isreal_estate_noNull() As Boolean
            Return Me.IsNull(Me.tablereal_estate_tbl.real_estate_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setreal_estate_noNull()
            Me(Me.tablereal_estate_tbl.real_estate_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isreal_estate_nameNull() As Boolean
            Return Me.IsNull(Me.tablereal_estate_tbl.real_estate_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setreal_estate_nameNull()
            Me(Me.tablereal_estate_tbl.real_estate_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishouse_inv_mnoNull() As Boolean
            Return Me.IsNull(Me.tablereal_estate_tbl.house_inv_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethouse_inv_mnoNull()
            Me(Me.tablereal_estate_tbl.house_inv_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnomineeNull() As Boolean
            Return Me.IsNull(Me.tablereal_estate_tbl.nomineeColumn)
        End Function
    End Class
    
End Class
