Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_house_tbl3Row
        Inherits Global.System.Data.DataRow
        
        Private tableeme_house_tbl3 As eme_house_tbl3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property real_estate_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.real_estate_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'real_estate_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.real_estate_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hh_item_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.hh_item_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'hh_item_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.hh_item_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sche_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.sche_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'sche_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.sche_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sche_loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.sche_locColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'sche_loc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.sche_locColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property build_type_mno1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.build_type_mno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'build_type_mno1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.build_type_mno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property build_type_mno2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.build_type_mno2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'build_type_mno2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.build_type_mno2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sche_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.sche_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'sche_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.sche_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property down_payment() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.down_paymentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'down_payment' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.down_paymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property house_rep_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.house_rep_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'house_rep_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.house_rep_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pay_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.pay_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'pay_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.pay_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property who_aid() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.who_aidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'who_aid' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.who_aidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aid_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.aid_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'aid_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.aid_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mortgage_rem_rate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.mortgage_rem_rateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'mortgage_rem_rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.mortgage_rem_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rent_change_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.rent_change_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'rent_change_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.rent_change_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.rentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'rent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.rentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property housing_costs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.housing_costsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'housing_costs' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.housing_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property property_tax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.property_taxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'property_tax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.property_taxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property parking_fees() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.parking_feesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'parking_fees' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.parking_feesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property common_expenses() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.common_expensesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'common_expenses' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.common_expensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property insurance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.insuranceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'insurance' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property interest_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.interest_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'interest_rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.interest_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_expenses() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.all_expensesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'all_expenses' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.all_expensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property all_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.all_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'all_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.all_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property house_all_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.house_all_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'house_all_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.house_all_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property house_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl3.house_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl3' にある列 'house_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl3.house_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfamily_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.family_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfamily_noNull()
            Me(Me.tableeme_house_tbl3.family_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isfami_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.fami_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setfami_pat_noNull()
            Me(Me.tableeme_house_tbl3.fami_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isemergency_pat_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.emergency_pat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setemergency_pat_noNull()
            Me(Me.tableeme_house_tbl3.emergency_pat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishouse_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.house_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethouse_noNull()
            Me(Me.tableeme_house_tbl3.house_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishc_type_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.hc_type_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethc_type_mnoNull()
            Me(Me.tableeme_house_tbl3.hc_type_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isreal_estate_noNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.real_estate_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setreal_estate_noNull()
            Me(Me.tableeme_house_tbl3.real_estate_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishh_item_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.hh_item_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethh_item_mnoNull()
            Me(Me.tableeme_house_tbl3.hh_item_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issche_yearNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.sche_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsche_yearNull()
            Me(Me.tableeme_house_tbl3.sche_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issche_locNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.sche_locColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsche_locNull()
            Me(Me.tableeme_house_tbl3.sche_locColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbuild_type_mno1Null() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.build_type_mno1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbuild_type_mno1Null()
            Me(Me.tableeme_house_tbl3.build_type_mno1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbuild_type_mno2Null() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.build_type_mno2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbuild_type_mno2Null()
            Me(Me.tableeme_house_tbl3.build_type_mno2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issche_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.sche_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsche_valNull()
            Me(Me.tableeme_house_tbl3.sche_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdown_paymentNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.down_paymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdown_paymentNull()
            Me(Me.tableeme_house_tbl3.down_paymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishouse_rep_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.house_rep_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethouse_rep_mnoNull()
            Me(Me.tableeme_house_tbl3.house_rep_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispay_yearNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl3.pay_yearColumn)
        End Function
        
    End Class
    
End Class
