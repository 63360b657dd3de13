Option Strict Off
Option Explicit On

Partial Public Class moneyDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class eme_house_tbl1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setwho_aidNull()
            Me(Me.tableeme_house_tbl1.who_aidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isaid_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.aid_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setaid_valNull()
            Me(Me.tableeme_house_tbl1.aid_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismortgage_rem_rateNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.mortgage_rem_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmortgage_rem_rateNull()
            Me(Me.tableeme_house_tbl1.mortgage_rem_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isrent_change_mnoNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.rent_change_mnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setrent_change_mnoNull()
            Me(Me.tableeme_house_tbl1.rent_change_mnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrentNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.rentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrentNull()
            Me(Me.tableeme_house_tbl1.rentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishousing_costsNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.housing_costsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethousing_costsNull()
            Me(Me.tableeme_house_tbl1.housing_costsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isproperty_taxNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.property_taxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setproperty_taxNull()
            Me(Me.tableeme_house_tbl1.property_taxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isparking_feesNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.parking_feesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setparking_feesNull()
            Me(Me.tableeme_house_tbl1.parking_feesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscommon_expensesNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.common_expensesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcommon_expensesNull()
            Me(Me.tableeme_house_tbl1.common_expensesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsinsuranceNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.insuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetinsuranceNull()
            Me(Me.tableeme_house_tbl1.insuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isinterest_rateNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.interest_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setinterest_rateNull()
            Me(Me.tableeme_house_tbl1.interest_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isall_expensesNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.all_expensesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setall_expensesNull()
            Me(Me.tableeme_house_tbl1.all_expensesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isall_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.all_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setall_valNull()
            Me(Me.tableeme_house_tbl1.all_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishouse_all_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.house_all_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethouse_all_valNull()
            Me(Me.tableeme_house_tbl1.house_all_valColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ishouse_valNull() As Boolean
            Return Me.IsNull(Me.tableeme_house_tbl1.house_valColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sethouse_valNull()
            Me(Me.tableeme_house_tbl1.house_valColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class eme_house_tbl2Row
        Inherits Global.System.Data.DataRow
        
        Private tableeme_house_tbl2 As eme_house_tbl2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableeme_house_tbl2 = CType(Me.Table,eme_house_tbl2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableeme_house_tbl2.idColumn),Integer)
            End Get
            Set
                Me(Me.tableeme_house_tbl2.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property family_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.family_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'family_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.family_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fami_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.fami_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'fami_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.fami_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emergency_pat_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.emergency_pat_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'emergency_pat_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.emergency_pat_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property house_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.house_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'house_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.house_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hc_type_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.hc_type_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'hc_type_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.hc_type_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property real_estate_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.real_estate_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'real_estate_no' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.real_estate_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hh_item_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.hh_item_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'hh_item_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.hh_item_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sche_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.sche_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'sche_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.sche_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sche_loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.sche_locColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'sche_loc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.sche_locColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property build_type_mno1() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.build_type_mno1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'build_type_mno1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.build_type_mno1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property build_type_mno2() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.build_type_mno2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'build_type_mno2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.build_type_mno2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sche_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.sche_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'sche_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.sche_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property down_payment() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.down_paymentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'down_payment' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.down_paymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property house_rep_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.house_rep_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'house_rep_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.house_rep_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pay_year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.pay_yearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'pay_year' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.pay_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property who_aid() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.who_aidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'who_aid' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.who_aidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aid_val() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.aid_valColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'aid_val' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.aid_valColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mortgage_rem_rate() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.mortgage_rem_rateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'mortgage_rem_rate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.mortgage_rem_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rent_change_mno() As String
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.rent_change_mnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'rent_change_mno' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.rent_change_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.rentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'rent' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.rentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property housing_costs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.housing_costsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'housing_costs' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.housing_costsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property property_tax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.property_taxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'property_tax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.property_taxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property parking_fees() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.parking_feesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'parking_fees' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.parking_feesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property common_expenses() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableeme_house_tbl2.common_expensesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'eme_house_tbl2' にある列 'common_expenses' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableeme_house_tbl2.common_expensesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
