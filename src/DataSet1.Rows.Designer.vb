Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class change_mst3Row
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchange_nameNull()
            Me(Me.tablechange_mst3.change_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class change_mst2Row
        Inherits Global.System.Data.DataRow
        
        Private tablechange_mst2 As change_mst2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechange_mst2 = CType(Me.Table,change_mst2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property change_mno() As Long
            Get
                Return CType(Me(Me.tablechange_mst2.change_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablechange_mst2.change_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property change_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablechange_mst2.change_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'change_mst2' にある列 'change_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechange_mst2.change_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischange_nameNull() As Boolean
            Return Me.IsNull(Me.tablechange_mst2.change_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchange_nameNull()
            Me(Me.tablechange_mst2.change_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class change_mst1Row
        Inherits Global.System.Data.DataRow
        
        Private tablechange_mst1 As change_mst1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechange_mst1 = CType(Me.Table,change_mst1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property change_mno() As Long
            Get
                Return CType(Me(Me.tablechange_mst1.change_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablechange_mst1.change_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property change_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablechange_mst1.change_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'change_mst1' にある列 'change_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechange_mst1.change_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischange_nameNull() As Boolean
            Return Me.IsNull(Me.tablechange_mst1.change_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchange_nameNull()
            Me(Me.tablechange_mst1.change_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class change_mstRow
        Inherits Global.System.Data.DataRow
        
        Private tablechange_mst As change_mstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablechange_mst = CType(Me.Table,change_mstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property change_mno() As Long
            Get
                Return CType(Me(Me.tablechange_mst.change_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablechange_mst.change_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property change_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablechange_mst.change_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'change_mst' にある列 'change_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablechange_mst.change_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ischange_nameNull() As Boolean
            Return Me.IsNull(Me.tablechange_mst.change_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setchange_nameNull()
            Me(Me.tablechange_mst.change_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class prepara_mst1Row
        Inherits Global.System.Data.DataRow
        
        Private tableprepara_mst1 As prepara_mst1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprepara_mst1 = CType(Me.Table,prepara_mst1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_mno() As Long
            Get
                Return CType(Me(Me.tableprepara_mst1.prepara_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableprepara_mst1.prepara_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableprepara_mst1.prepara_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'prepara_mst1' にある列 'prepara_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableprepara_mst1.prepara_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprepara_nameNull() As Boolean
            Return Me.IsNull(Me.tableprepara_mst1.prepara_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprepara_nameNull()
            Me(Me.tableprepara_mst1.prepara_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class prepara_mst2Row
        Inherits Global.System.Data.DataRow
        
        Private tableprepara_mst2 As prepara_mst2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprepara_mst2 = CType(Me.Table,prepara_mst2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_mno() As Long
            Get
                Return CType(Me(Me.tableprepara_mst2.prepara_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableprepara_mst2.prepara_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableprepara_mst2.prepara_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'prepara_mst2' にある列 'prepara_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableprepara_mst2.prepara_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprepara_nameNull() As Boolean
            Return Me.IsNull(Me.tableprepara_mst2.prepara_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprepara_nameNull()
            Me(Me.tableprepara_mst2.prepara_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class prepara_mst3Row
        Inherits Global.System.Data.DataRow
        
        Private tableprepara_mst3 As prepara_mst3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprepara_mst3 = CType(Me.Table,prepara_mst3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_mno() As Long
            Get
                Return CType(Me(Me.tableprepara_mst3.prepara_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableprepara_mst3.prepara_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableprepara_mst3.prepara_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'prepara_mst3' にある列 'prepara_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableprepara_mst3.prepara_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprepara_nameNull() As Boolean
            Return Me.IsNull(Me.tableprepara_mst3.prepara_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprepara_nameNull()
            Me(Me.tableprepara_mst3.prepara_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class prepara_mst4Row
        Inherits Global.System.Data.DataRow
        
        Private tableprepara_mst4 As prepara_mst4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprepara_mst4 = CType(Me.Table,prepara_mst4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_mno() As Long
            Get
                Return CType(Me(Me.tableprepara_mst4.prepara_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableprepara_mst4.prepara_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableprepara_mst4.prepara_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'prepara_mst4' にある列 'prepara_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableprepara_mst4.prepara_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprepara_nameNull() As Boolean
            Return Me.IsNull(Me.tableprepara_mst4.prepara_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprepara_nameNull()
            Me(Me.tableprepara_mst4.prepara_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class prepara_mst5Row
        Inherits Global.System.Data.DataRow
        
        Private tableprepara_mst5 As prepara_mst5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprepara_mst5 = CType(Me.Table,prepara_mst5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_mno() As Long
            Get
                Return CType(Me(Me.tableprepara_mst5.prepara_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableprepara_mst5.prepara_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableprepara_mst5.prepara_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'prepara_mst5' にある列 'prepara_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableprepara_mst5.prepara_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprepara_nameNull() As Boolean
            Return Me.IsNull(Me.tableprepara_mst5.prepara_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprepara_nameNull()
            Me(Me.tableprepara_mst5.prepara_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class prepara_mst6Row
        Inherits Global.System.Data.DataRow
        
        Private tableprepara_mst6 As prepara_mst6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprepara_mst6 = CType(Me.Table,prepara_mst6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_mno() As Long
            Get
                Return CType(Me(Me.tableprepara_mst6.prepara_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableprepara_mst6.prepara_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableprepara_mst6.prepara_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'prepara_mst6' にある列 'prepara_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableprepara_mst6.prepara_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprepara_nameNull() As Boolean
            Return Me.IsNull(Me.tableprepara_mst6.prepara_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprepara_nameNull()
            Me(Me.tableprepara_mst6.prepara_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class prepara_mst7Row
        Inherits Global.System.Data.DataRow
        
        Private tableprepara_mst7 As prepara_mst7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprepara_mst7 = CType(Me.Table,prepara_mst7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_mno() As Long
            Get
                Return CType(Me(Me.tableprepara_mst7.prepara_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableprepara_mst7.prepara_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableprepara_mst7.prepara_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'prepara_mst7' にある列 'prepara_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableprepara_mst7.prepara_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprepara_nameNull() As Boolean
            Return Me.IsNull(Me.tableprepara_mst7.prepara_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprepara_nameNull()
            Me(Me.tableprepara_mst7.prepara_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class prepara_mstRow
        Inherits Global.System.Data.DataRow
        
        Private tableprepara_mst As prepara_mstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableprepara_mst = CType(Me.Table,prepara_mstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_mno() As Long
            Get
                Return CType(Me(Me.tableprepara_mst.prepara_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableprepara_mst.prepara_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prepara_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableprepara_mst.prepara_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'prepara_mst' にある列 'prepara_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableprepara_mst.prepara_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isprepara_nameNull() As Boolean
            Return Me.IsNull(Me.tableprepara_mst.prepara_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setprepara_nameNull()
            Me(Me.tableprepara_mst.prepara_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mstRow
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst As sch_status_mstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst = CType(Me.Table,sch_status_mstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mstRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst = CType(Me.Table,area_mstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst.area_mnoColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class yubin_tblRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setyomi1Null()
            Me(Me.tableyubin_tbl.yomi1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isyomi2Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.yomi2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setyomi2Null()
            Me(Me.tableyubin_tbl.yomi2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isyomi3Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.yomi3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setyomi3Null()
            Me(Me.tableyubin_tbl.yomi3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskanji1Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.kanji1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkanji1Null()
            Me(Me.tableyubin_tbl.kanji1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskanji2Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.kanji2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkanji2Null()
            Me(Me.tableyubin_tbl.kanji2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iskanji3Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.kanji3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setkanji3Null()
            Me(Me.tableyubin_tbl.kanji3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispr1Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.pr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpr1Null()
            Me(Me.tableyubin_tbl.pr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispr2Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.pr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpr2Null()
            Me(Me.tableyubin_tbl.pr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispr3Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.pr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpr3Null()
            Me(Me.tableyubin_tbl.pr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispr4Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.pr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpr4Null()
            Me(Me.tableyubin_tbl.pr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispr5Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.pr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpr5Null()
            Me(Me.tableyubin_tbl.pr5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispr6Null() As Boolean
            Return Me.IsNull(Me.tableyubin_tbl.pr6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpr6Null()
            Me(Me.tableyubin_tbl.pr6Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst1 As sch_status_mst1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst1 = CType(Me.Table,sch_status_mst1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst1.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst1.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst1' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst1.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst1.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst1.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst2 As sch_status_mst2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst2 = CType(Me.Table,sch_status_mst2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst2.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst2.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst2.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst2' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst2.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst2.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst2.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst3Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst3 As sch_status_mst3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst3 = CType(Me.Table,sch_status_mst3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst3.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst3.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst3.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst3' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst3.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst3.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst3.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst4Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst4 As sch_status_mst4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst4 = CType(Me.Table,sch_status_mst4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst4.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst4.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst4.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst4' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst4.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst4.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst4.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst5Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst5 As sch_status_mst5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst5 = CType(Me.Table,sch_status_mst5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst5.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst5.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst5.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst5' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst5.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst5.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst5.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst6Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst6 As sch_status_mst6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst6 = CType(Me.Table,sch_status_mst6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst6.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst6.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst6.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst6' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst6.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst6.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst6.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst7Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst7 As sch_status_mst7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst7 = CType(Me.Table,sch_status_mst7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst7.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst7.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst7.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst7' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst7.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst7.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst7.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst1Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst1 As study_mst1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst1 = CType(Me.Table,study_mst1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst1.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst1.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst1' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst1.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst1.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst1.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst2Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst2 As study_mst2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst2 = CType(Me.Table,study_mst2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst2.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst2.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst2.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst2' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst2.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst2.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst2.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst3Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst3 As study_mst3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst3 = CType(Me.Table,study_mst3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst3.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst3.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst3.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst3' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst3.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst3.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst3.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst4Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst4 As study_mst4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst4 = CType(Me.Table,study_mst4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst4.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst4.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst4.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst4' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst4.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst4.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst4.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst5Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst5 As study_mst5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst5 = CType(Me.Table,study_mst5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst5.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst5.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst5.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst5' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst5.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst5.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst5.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst6Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst6 As study_mst6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst6 = CType(Me.Table,study_mst6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst6.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst6.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst6.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst6' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst6.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst6.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst6.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst7Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst7 As study_mst7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst7 = CType(Me.Table,study_mst7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst7.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst7.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst7.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst7' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst7.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst7.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst7.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst1Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst1 As area_mst1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst1 = CType(Me.Table,area_mst1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst1.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst1.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst1' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst1.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst1.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst1.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst2Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst2 As area_mst2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst2 = CType(Me.Table,area_mst2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst2.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst2.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst2.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst2' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst2.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst2.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst2.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst3Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst3 As area_mst3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst3 = CType(Me.Table,area_mst3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst3.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst3.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst3.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst3' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst3.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst3.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst3.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst4Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst4 As area_mst4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst4 = CType(Me.Table,area_mst4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst4.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst4.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst4.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst4' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst4.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst4.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst4.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst5Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst5 As area_mst5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst5 = CType(Me.Table,area_mst5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst5.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst5.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst5.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst5' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst5.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst5.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst5.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst6Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst6 As area_mst6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst6 = CType(Me.Table,area_mst6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst6.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst6.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst6.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst6' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst6.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst6.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst6.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst7Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst7 As area_mst7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst7 = CType(Me.Table,area_mst7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst7.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst7.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst7.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst7' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst7.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst7.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst7.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst1 As collenge_mst1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst1 = CType(Me.Table,collenge_mst1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst1.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst1.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst1' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst1.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst1.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst1.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst2 As collenge_mst2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst2 = CType(Me.Table,collenge_mst2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst2.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst2.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst2.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst2' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst2.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst2.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst2.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst3Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst3 As collenge_mst3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst3 = CType(Me.Table,collenge_mst3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst3.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst3.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst3.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst3' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst3.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst3.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst3.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst4Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst4 As collenge_mst4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst4 = CType(Me.Table,collenge_mst4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst4.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst4.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst4.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst4' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst4.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst4.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst4.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst5Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst5 As collenge_mst5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst5 = CType(Me.Table,collenge_mst5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst5.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst5.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst5.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst5' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst5.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst5.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst5.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst6Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst6 As collenge_mst6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst6 = CType(Me.Table,collenge_mst6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst6.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst6.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst6.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst6' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst6.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst6.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst6.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst7Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst7 As collenge_mst7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst7 = CType(Me.Table,collenge_mst7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst7.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst7.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst7.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst7' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst7.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst7.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst7.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_1 As school_mst_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_1 = CType(Me.Table,school_mst_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_2 As school_mst_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_2 = CType(Me.Table,school_mst_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_3 As school_mst_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_3 = CType(Me.Table,school_mst_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_4Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_4 As school_mst_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_4 = CType(Me.Table,school_mst_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_4.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_4.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_4.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_4' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_4.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_4.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_4.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_5Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_5 As school_mst_5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_5 = CType(Me.Table,school_mst_5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_5.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_5.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_5.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_5' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_5.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_5.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_5.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_6Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_6 As school_mst_6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_6 = CType(Me.Table,school_mst_6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_6.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_6.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_6.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_6' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_6.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_6.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_6.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_7Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_7 As school_mst_7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_7 = CType(Me.Table,school_mst_7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_7.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_7.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_7.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_7' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_7.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_7.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_7.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst1_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst1_1 As school_mst1_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst1_1 = CType(Me.Table,school_mst1_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst1_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst1_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst1_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst1_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst1_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst1_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst1_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst1_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst1_2 As school_mst1_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst1_2 = CType(Me.Table,school_mst1_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst1_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst1_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst1_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst1_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst1_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst1_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst1_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst1_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst1_3 As school_mst1_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst1_3 = CType(Me.Table,school_mst1_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst1_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst1_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst1_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst1_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst1_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst1_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst1_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst1_4Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst1_4 As school_mst1_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst1_4 = CType(Me.Table,school_mst1_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst1_4.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst1_4.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst1_4.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst1_4' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst1_4.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst1_4.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst1_4.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst1_5Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst1_5 As school_mst1_5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst1_5 = CType(Me.Table,school_mst1_5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst1_5.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst1_5.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst1_5.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst1_5' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst1_5.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst1_5.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst1_5.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst1_6Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst1_6 As school_mst1_6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst1_6 = CType(Me.Table,school_mst1_6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst1_6.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst1_6.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst1_6.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst1_6' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst1_6.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst1_6.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst1_6.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst1_7Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst1_7 As school_mst1_7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst1_7 = CType(Me.Table,school_mst1_7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst1_7.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst1_7.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst1_7.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst1_7' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst1_7.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst1_7.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst1_7.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst2_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst2_1 As school_mst2_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst2_1 = CType(Me.Table,school_mst2_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst2_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst2_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst2_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst2_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst2_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst2_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst2_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst2_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst2_2 As school_mst2_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst2_2 = CType(Me.Table,school_mst2_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst2_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst2_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst2_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst2_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst2_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst2_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst2_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst2_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst2_3 As school_mst2_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst2_3 = CType(Me.Table,school_mst2_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst2_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst2_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst2_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst2_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst2_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst2_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst2_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst2_4Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst2_4 As school_mst2_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst2_4 = CType(Me.Table,school_mst2_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst2_4.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst2_4.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst2_4.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst2_4' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst2_4.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst2_4.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst2_4.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst2_5Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst2_5 As school_mst2_5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst2_5 = CType(Me.Table,school_mst2_5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst2_5.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst2_5.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst2_5.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst2_5' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst2_5.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst2_5.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst2_5.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst2_6Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst2_6 As school_mst2_6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst2_6 = CType(Me.Table,school_mst2_6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst2_6.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst2_6.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst2_6.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst2_6' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst2_6.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst2_6.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst2_6.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst2_7Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst2_7 As school_mst2_7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst2_7 = CType(Me.Table,school_mst2_7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst2_7.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst2_7.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst2_7.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst2_7' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst2_7.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst2_7.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst2_7.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst3_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst3_1 As school_mst3_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst3_1 = CType(Me.Table,school_mst3_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst3_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst3_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst3_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst3_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst3_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst3_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst3_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst3_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst3_2 As school_mst3_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst3_2 = CType(Me.Table,school_mst3_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst3_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst3_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst3_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst3_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst3_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst3_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst3_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst3_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst3_3 As school_mst3_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst3_3 = CType(Me.Table,school_mst3_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst3_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst3_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst3_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst3_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst3_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst3_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst3_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst3_4Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst3_4 As school_mst3_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst3_4 = CType(Me.Table,school_mst3_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst3_4.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst3_4.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst3_4.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst3_4' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst3_4.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst3_4.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst3_4.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst3_5Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst3_5 As school_mst3_5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst3_5 = CType(Me.Table,school_mst3_5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst3_5.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst3_5.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst3_5.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst3_5' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst3_5.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst3_5.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst3_5.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst3_6Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst3_6 As school_mst3_6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst3_6 = CType(Me.Table,school_mst3_6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst3_6.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst3_6.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst3_6.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst3_6' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst3_6.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst3_6.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst3_6.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst3_7Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst3_7 As school_mst3_7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst3_7 = CType(Me.Table,school_mst3_7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst3_7.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst3_7.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst3_7.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst3_7' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst3_7.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst3_7.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst3_7.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst_1 As area_mst_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst_1 = CType(Me.Table,area_mst_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst_1.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst_1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst_1.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst_1' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst_1.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst_1.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst_1.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst1_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst1_1 As area_mst1_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst1_1 = CType(Me.Table,area_mst1_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst1_1.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst1_1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst1_1.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst1_1' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst1_1.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst1_1.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst1_1.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst2_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst2_1 As area_mst2_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst2_1 = CType(Me.Table,area_mst2_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst2_1.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst2_1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst2_1.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst2_1' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst2_1.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst2_1.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst2_1.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst3_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst3_1 As area_mst3_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst3_1 = CType(Me.Table,area_mst3_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst3_1.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst3_1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst3_1.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst3_1' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst3_1.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst3_1.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst3_1.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst4_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst4_1 As area_mst4_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst4_1 = CType(Me.Table,area_mst4_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst4_1.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst4_1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst4_1.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst4_1' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst4_1.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst4_1.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst4_1.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst5_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst5_1 As area_mst5_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst5_1 = CType(Me.Table,area_mst5_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst5_1.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst5_1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst5_1.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst5_1' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst5_1.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst5_1.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst5_1.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst6_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst6_1 As area_mst6_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst6_1 = CType(Me.Table,area_mst6_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst6_1.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst6_1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst6_1.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst6_1' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst6_1.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst6_1.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst6_1.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst7_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst7_1 As area_mst7_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst7_1 = CType(Me.Table,area_mst7_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst7_1.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst7_1.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst7_1.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst7_1' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst7_1.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst7_1.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst7_1.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst_2 As area_mst_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst_2 = CType(Me.Table,area_mst_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst_2.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst_2.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst_2.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst_2' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst_2.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst_2.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst_2.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst1_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst1_2 As area_mst1_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst1_2 = CType(Me.Table,area_mst1_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst1_2.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst1_2.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst1_2.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst1_2' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst1_2.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst1_2.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst1_2.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst2_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst2_2 As area_mst2_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst2_2 = CType(Me.Table,area_mst2_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst2_2.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst2_2.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst2_2.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst2_2' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst2_2.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst2_2.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst2_2.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst3_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst3_2 As area_mst3_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst3_2 = CType(Me.Table,area_mst3_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst3_2.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst3_2.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst3_2.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst3_2' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst3_2.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst3_2.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst3_2.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst4_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst4_2 As area_mst4_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst4_2 = CType(Me.Table,area_mst4_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst4_2.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst4_2.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst4_2.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst4_2' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst4_2.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst4_2.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst4_2.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst5_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst5_2 As area_mst5_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst5_2 = CType(Me.Table,area_mst5_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst5_2.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst5_2.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst5_2.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst5_2' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst5_2.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst5_2.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst5_2.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst6_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst6_2 As area_mst6_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst6_2 = CType(Me.Table,area_mst6_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst6_2.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst6_2.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst6_2.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst6_2' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst6_2.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst6_2.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst6_2.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst7_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst7_2 As area_mst7_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst7_2 = CType(Me.Table,area_mst7_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst7_2.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst7_2.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst7_2.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst7_2' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst7_2.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst7_2.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst7_2.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst_3 As area_mst_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst_3 = CType(Me.Table,area_mst_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst_3.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst_3.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst_3.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst_3' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst_3.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst_3.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst_3.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst1_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst1_3 As area_mst1_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst1_3 = CType(Me.Table,area_mst1_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst1_3.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst1_3.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst1_3.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst1_3' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst1_3.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst1_3.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst1_3.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst2_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst2_3 As area_mst2_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst2_3 = CType(Me.Table,area_mst2_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst2_3.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst2_3.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst2_3.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst2_3' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst2_3.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst2_3.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst2_3.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst3_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst3_3 As area_mst3_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst3_3 = CType(Me.Table,area_mst3_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst3_3.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst3_3.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst3_3.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst3_3' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst3_3.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst3_3.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst3_3.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst4_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst4_3 As area_mst4_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst4_3 = CType(Me.Table,area_mst4_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst4_3.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst4_3.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst4_3.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst4_3' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst4_3.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst4_3.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst4_3.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst5_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst5_3 As area_mst5_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst5_3 = CType(Me.Table,area_mst5_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst5_3.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst5_3.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst5_3.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst5_3' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst5_3.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst5_3.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst5_3.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst6_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst6_3 As area_mst6_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst6_3 = CType(Me.Table,area_mst6_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst6_3.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst6_3.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst6_3.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst6_3' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst6_3.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst6_3.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst6_3.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst7_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst7_3 As area_mst7_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst7_3 = CType(Me.Table,area_mst7_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst7_3.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst7_3.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst7_3.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst7_3' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst7_3.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst7_3.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst7_3.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst7_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst7_4 As area_mst7_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst7_4 = CType(Me.Table,area_mst7_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst7_4.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst7_4.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst7_4.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst7_4' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst7_4.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst7_4.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst7_4.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst6_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst6_4 As area_mst6_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst6_4 = CType(Me.Table,area_mst6_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst6_4.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst6_4.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst6_4.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst6_4' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst6_4.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst6_4.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst6_4.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst5_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst5_4 As area_mst5_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst5_4 = CType(Me.Table,area_mst5_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst5_4.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst5_4.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst5_4.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst5_4' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst5_4.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst5_4.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst5_4.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst4_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst4_4 As area_mst4_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst4_4 = CType(Me.Table,area_mst4_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst4_4.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst4_4.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst4_4.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst4_4' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst4_4.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst4_4.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst4_4.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst3_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst3_4 As area_mst3_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst3_4 = CType(Me.Table,area_mst3_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst3_4.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst3_4.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst3_4.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst3_4' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst3_4.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst3_4.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst3_4.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst2_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst2_4 As area_mst2_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst2_4 = CType(Me.Table,area_mst2_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst2_4.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst2_4.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst2_4.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst2_4' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst2_4.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst2_4.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst2_4.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst1_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst1_4 As area_mst1_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst1_4 = CType(Me.Table,area_mst1_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst1_4.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst1_4.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst1_4.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst1_4' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst1_4.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst1_4.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst1_4.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class area_mst_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablearea_mst_4 As area_mst_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearea_mst_4 = CType(Me.Table,area_mst_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_mno() As Long
            Get
                Return CType(Me(Me.tablearea_mst_4.area_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablearea_mst_4.area_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property area_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearea_mst_4.area_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'area_mst_4' にある列 'area_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablearea_mst_4.area_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isarea_nameNull() As Boolean
            Return Me.IsNull(Me.tablearea_mst_4.area_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setarea_nameNull()
            Me(Me.tablearea_mst_4.area_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst_1 As sch_status_mst_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst_1 = CType(Me.Table,sch_status_mst_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst_1.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst_1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst_1.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst_1' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst_1.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst_1.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst_1.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst1_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst1_1 As sch_status_mst1_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst1_1 = CType(Me.Table,sch_status_mst1_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst1_1.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst1_1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst1_1.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst1_1' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst1_1.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst1_1.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst1_1.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst2_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst2_1 As sch_status_mst2_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst2_1 = CType(Me.Table,sch_status_mst2_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst2_1.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst2_1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst2_1.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst2_1' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst2_1.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst2_1.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst2_1.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst3_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst3_1 As sch_status_mst3_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst3_1 = CType(Me.Table,sch_status_mst3_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst3_1.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst3_1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst3_1.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst3_1' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst3_1.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst3_1.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst3_1.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst4_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst4_1 As sch_status_mst4_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst4_1 = CType(Me.Table,sch_status_mst4_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst4_1.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst4_1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst4_1.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst4_1' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst4_1.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst4_1.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst4_1.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst5_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst5_1 As sch_status_mst5_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst5_1 = CType(Me.Table,sch_status_mst5_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst5_1.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst5_1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst5_1.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst5_1' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst5_1.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst5_1.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst5_1.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst6_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst6_1 As sch_status_mst6_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst6_1 = CType(Me.Table,sch_status_mst6_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst6_1.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst6_1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst6_1.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst6_1' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst6_1.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst6_1.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst6_1.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst7_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst7_1 As sch_status_mst7_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst7_1 = CType(Me.Table,sch_status_mst7_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst7_1.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst7_1.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst7_1.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst7_1' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst7_1.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst7_1.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst7_1.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst_2 As sch_status_mst_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst_2 = CType(Me.Table,sch_status_mst_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst_2.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst_2.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst_2.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst_2' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst_2.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst_2.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst_2.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst1_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst1_2 As sch_status_mst1_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst1_2 = CType(Me.Table,sch_status_mst1_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst1_2.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst1_2.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst1_2.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst1_2' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst1_2.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst1_2.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst1_2.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst2_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst2_2 As sch_status_mst2_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst2_2 = CType(Me.Table,sch_status_mst2_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst2_2.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst2_2.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst2_2.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst2_2' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst2_2.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst2_2.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst2_2.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst3_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst3_2 As sch_status_mst3_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst3_2 = CType(Me.Table,sch_status_mst3_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst3_2.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst3_2.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst3_2.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst3_2' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst3_2.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst3_2.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst3_2.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst4_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst4_2 As sch_status_mst4_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst4_2 = CType(Me.Table,sch_status_mst4_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst4_2.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst4_2.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst4_2.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst4_2' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst4_2.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst4_2.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst4_2.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst5_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst5_2 As sch_status_mst5_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst5_2 = CType(Me.Table,sch_status_mst5_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst5_2.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst5_2.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst5_2.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst5_2' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst5_2.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst5_2.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst5_2.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst6_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst6_2 As sch_status_mst6_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst6_2 = CType(Me.Table,sch_status_mst6_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst6_2.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst6_2.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst6_2.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst6_2' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst6_2.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst6_2.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst6_2.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst7_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst7_2 As sch_status_mst7_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst7_2 = CType(Me.Table,sch_status_mst7_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst7_2.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst7_2.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst7_2.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst7_2' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst7_2.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst7_2.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst7_2.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst7_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst7_3 As sch_status_mst7_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst7_3 = CType(Me.Table,sch_status_mst7_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst7_3.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst7_3.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst7_3.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst7_3' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst7_3.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst7_3.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst7_3.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst6_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst6_3 As sch_status_mst6_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst6_3 = CType(Me.Table,sch_status_mst6_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst6_3.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst6_3.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst6_3.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst6_3' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst6_3.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst6_3.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst6_3.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst5_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst5_3 As sch_status_mst5_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst5_3 = CType(Me.Table,sch_status_mst5_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst5_3.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst5_3.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst5_3.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst5_3' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst5_3.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst5_3.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst5_3.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst4_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst4_3 As sch_status_mst4_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst4_3 = CType(Me.Table,sch_status_mst4_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst4_3.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst4_3.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst4_3.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst4_3' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst4_3.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst4_3.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst4_3.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst3_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst3_3 As sch_status_mst3_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst3_3 = CType(Me.Table,sch_status_mst3_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst3_3.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst3_3.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst3_3.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst3_3' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst3_3.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst3_3.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst3_3.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst2_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst2_3 As sch_status_mst2_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst2_3 = CType(Me.Table,sch_status_mst2_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst2_3.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst2_3.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst2_3.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst2_3' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst2_3.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst2_3.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst2_3.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst1_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst1_3 As sch_status_mst1_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst1_3 = CType(Me.Table,sch_status_mst1_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst1_3.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst1_3.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst1_3.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst1_3' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst1_3.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst1_3.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst1_3.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst_3 As sch_status_mst_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst_3 = CType(Me.Table,sch_status_mst_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst_3.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst_3.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst_3.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst_3' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst_3.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst_3.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst_3.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst7_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst7_4 As sch_status_mst7_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst7_4 = CType(Me.Table,sch_status_mst7_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst7_4.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst7_4.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst7_4.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst7_4' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst7_4.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst7_4.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst7_4.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst6_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst6_4 As sch_status_mst6_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst6_4 = CType(Me.Table,sch_status_mst6_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst6_4.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst6_4.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst6_4.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst6_4' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst6_4.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst6_4.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst6_4.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst5_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst5_4 As sch_status_mst5_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst5_4 = CType(Me.Table,sch_status_mst5_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst5_4.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst5_4.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst5_4.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst5_4' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst5_4.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst5_4.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst5_4.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst4_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst4_4 As sch_status_mst4_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst4_4 = CType(Me.Table,sch_status_mst4_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst4_4.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst4_4.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst4_4.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst4_4' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst4_4.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst4_4.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst4_4.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst3_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst3_4 As sch_status_mst3_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst3_4 = CType(Me.Table,sch_status_mst3_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst3_4.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst3_4.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst3_4.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst3_4' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst3_4.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst3_4.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst3_4.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst2_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst2_4 As sch_status_mst2_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst2_4 = CType(Me.Table,sch_status_mst2_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst2_4.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst2_4.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst2_4.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst2_4' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst2_4.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst2_4.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst2_4.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst1_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst1_4 As sch_status_mst1_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst1_4 = CType(Me.Table,sch_status_mst1_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst1_4.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst1_4.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst1_4.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst1_4' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst1_4.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst1_4.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst1_4.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class sch_status_mst_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablesch_status_mst_4 As sch_status_mst_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesch_status_mst_4 = CType(Me.Table,sch_status_mst_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status_mno() As Long
            Get
                Return CType(Me(Me.tablesch_status_mst_4.sch_status_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablesch_status_mst_4.sch_status_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sch_status() As String
            Get
                Try 
                    Return CType(Me(Me.tablesch_status_mst_4.sch_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'sch_status_mst_4' にある列 'sch_status' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablesch_status_mst_4.sch_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issch_statusNull() As Boolean
            Return Me.IsNull(Me.tablesch_status_mst_4.sch_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsch_statusNull()
            Me(Me.tablesch_status_mst_4.sch_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst_1 As study_mst_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst_1 = CType(Me.Table,study_mst_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst_1.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst_1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst_1.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst_1' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst_1.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst_1.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst_1.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst1_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst1_1 As study_mst1_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst1_1 = CType(Me.Table,study_mst1_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst1_1.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst1_1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst1_1.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst1_1' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst1_1.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst1_1.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst1_1.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst2_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst2_1 As study_mst2_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst2_1 = CType(Me.Table,study_mst2_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst2_1.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst2_1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst2_1.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst2_1' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst2_1.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst2_1.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst2_1.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst3_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst3_1 As study_mst3_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst3_1 = CType(Me.Table,study_mst3_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst3_1.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst3_1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst3_1.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst3_1' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst3_1.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst3_1.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst3_1.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst4_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst4_1 As study_mst4_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst4_1 = CType(Me.Table,study_mst4_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst4_1.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst4_1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst4_1.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst4_1' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst4_1.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst4_1.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst4_1.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst5_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst5_1 As study_mst5_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst5_1 = CType(Me.Table,study_mst5_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst5_1.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst5_1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst5_1.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst5_1' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst5_1.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst5_1.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst5_1.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst6_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst6_1 As study_mst6_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst6_1 = CType(Me.Table,study_mst6_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst6_1.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst6_1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst6_1.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst6_1' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst6_1.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst6_1.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst6_1.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst7_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst7_1 As study_mst7_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst7_1 = CType(Me.Table,study_mst7_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst7_1.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst7_1.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst7_1.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst7_1' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst7_1.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst7_1.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst7_1.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst7_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst7_2 As study_mst7_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst7_2 = CType(Me.Table,study_mst7_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst7_2.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst7_2.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst7_2.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst7_2' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst7_2.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst7_2.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst7_2.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst6_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst6_2 As study_mst6_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst6_2 = CType(Me.Table,study_mst6_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst6_2.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst6_2.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst6_2.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst6_2' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst6_2.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst6_2.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst6_2.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst5_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst5_2 As study_mst5_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst5_2 = CType(Me.Table,study_mst5_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst5_2.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst5_2.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst5_2.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst5_2' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst5_2.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst5_2.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst5_2.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst4_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst4_2 As study_mst4_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst4_2 = CType(Me.Table,study_mst4_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst4_2.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst4_2.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst4_2.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst4_2' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst4_2.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst4_2.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst4_2.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst3_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst3_2 As study_mst3_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst3_2 = CType(Me.Table,study_mst3_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst3_2.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst3_2.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst3_2.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst3_2' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst3_2.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst3_2.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst3_2.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst2_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst2_2 As study_mst2_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst2_2 = CType(Me.Table,study_mst2_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst2_2.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst2_2.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst2_2.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst2_2' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst2_2.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst2_2.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst2_2.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst1_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst1_2 As study_mst1_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst1_2 = CType(Me.Table,study_mst1_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst1_2.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst1_2.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst1_2.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst1_2' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst1_2.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst1_2.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst1_2.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst_2 As study_mst_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst_2 = CType(Me.Table,study_mst_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst_2.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst_2.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst_2.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst_2' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst_2.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst_2.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst_2.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst_3 As study_mst_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst_3 = CType(Me.Table,study_mst_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst_3.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst_3.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst_3.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst_3' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst_3.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst_3.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst_3.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst1_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst1_3 As study_mst1_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst1_3 = CType(Me.Table,study_mst1_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst1_3.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst1_3.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst1_3.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst1_3' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst1_3.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst1_3.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst1_3.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst2_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst2_3 As study_mst2_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst2_3 = CType(Me.Table,study_mst2_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst2_3.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst2_3.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst2_3.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst2_3' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst2_3.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst2_3.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst2_3.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst3_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst3_3 As study_mst3_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst3_3 = CType(Me.Table,study_mst3_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst3_3.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst3_3.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst3_3.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst3_3' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst3_3.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst3_3.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst3_3.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst4_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst4_3 As study_mst4_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst4_3 = CType(Me.Table,study_mst4_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst4_3.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst4_3.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst4_3.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst4_3' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst4_3.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst4_3.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst4_3.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst5_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst5_3 As study_mst5_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst5_3 = CType(Me.Table,study_mst5_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst5_3.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst5_3.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst5_3.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst5_3' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst5_3.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst5_3.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst5_3.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst6_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst6_3 As study_mst6_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst6_3 = CType(Me.Table,study_mst6_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst6_3.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst6_3.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst6_3.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst6_3' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst6_3.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst6_3.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst6_3.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst7_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst7_3 As study_mst7_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst7_3 = CType(Me.Table,study_mst7_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst7_3.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst7_3.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst7_3.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst7_3' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst7_3.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst7_3.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst7_3.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst_4 As study_mst_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst_4 = CType(Me.Table,study_mst_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst_4.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst_4.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst_4.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst_4' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst_4.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst_4.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst_4.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst1_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst1_4 As study_mst1_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst1_4 = CType(Me.Table,study_mst1_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst1_4.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst1_4.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst1_4.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst1_4' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst1_4.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst1_4.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst1_4.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst2_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst2_4 As study_mst2_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst2_4 = CType(Me.Table,study_mst2_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst2_4.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst2_4.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst2_4.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst2_4' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst2_4.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst2_4.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst2_4.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst3_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst3_4 As study_mst3_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst3_4 = CType(Me.Table,study_mst3_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst3_4.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst3_4.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst3_4.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst3_4' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst3_4.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst3_4.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst3_4.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst4_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst4_4 As study_mst4_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst4_4 = CType(Me.Table,study_mst4_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst4_4.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst4_4.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst4_4.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst4_4' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst4_4.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst4_4.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst4_4.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst5_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst5_4 As study_mst5_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst5_4 = CType(Me.Table,study_mst5_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst5_4.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst5_4.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst5_4.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst5_4' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst5_4.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst5_4.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst5_4.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst6_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst6_4 As study_mst6_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst6_4 = CType(Me.Table,study_mst6_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst6_4.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst6_4.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst6_4.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst6_4' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst6_4.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst6_4.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst6_4.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class study_mst7_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablestudy_mst7_4 As study_mst7_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablestudy_mst7_4 = CType(Me.Table,study_mst7_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_mno() As Long
            Get
                Return CType(Me(Me.tablestudy_mst7_4.study_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablestudy_mst7_4.study_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property study_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablestudy_mst7_4.study_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'study_mst7_4' にある列 'study_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablestudy_mst7_4.study_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isstudy_nameNull() As Boolean
            Return Me.IsNull(Me.tablestudy_mst7_4.study_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setstudy_nameNull()
            Me(Me.tablestudy_mst7_4.study_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst_1 As collenge_mst_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst_1 = CType(Me.Table,collenge_mst_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst_1.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst_1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst_1.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst_1' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst_1.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst_1.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst_1.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst1_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst1_1 As collenge_mst1_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst1_1 = CType(Me.Table,collenge_mst1_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst1_1.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst1_1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst1_1.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst1_1' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst1_1.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst1_1.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst1_1.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst2_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst2_1 As collenge_mst2_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst2_1 = CType(Me.Table,collenge_mst2_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst2_1.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst2_1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst2_1.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst2_1' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst2_1.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst2_1.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst2_1.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst3_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst3_1 As collenge_mst3_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst3_1 = CType(Me.Table,collenge_mst3_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst3_1.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst3_1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst3_1.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst3_1' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst3_1.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst3_1.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst3_1.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst4_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst4_1 As collenge_mst4_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst4_1 = CType(Me.Table,collenge_mst4_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst4_1.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst4_1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst4_1.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst4_1' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst4_1.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst4_1.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst4_1.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst5_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst5_1 As collenge_mst5_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst5_1 = CType(Me.Table,collenge_mst5_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst5_1.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst5_1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst5_1.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst5_1' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst5_1.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst5_1.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst5_1.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst6_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst6_1 As collenge_mst6_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst6_1 = CType(Me.Table,collenge_mst6_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst6_1.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst6_1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst6_1.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst6_1' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst6_1.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst6_1.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst6_1.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst7_1Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst7_1 As collenge_mst7_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst7_1 = CType(Me.Table,collenge_mst7_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst7_1.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst7_1.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst7_1.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst7_1' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst7_1.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst7_1.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst7_1.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst_2 As collenge_mst_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst_2 = CType(Me.Table,collenge_mst_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst_2.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst_2.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst_2.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst_2' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst_2.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst_2.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst_2.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst1_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst1_2 As collenge_mst1_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst1_2 = CType(Me.Table,collenge_mst1_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst1_2.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst1_2.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst1_2.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst1_2' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst1_2.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst1_2.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst1_2.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst2_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst2_2 As collenge_mst2_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst2_2 = CType(Me.Table,collenge_mst2_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst2_2.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst2_2.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst2_2.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst2_2' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst2_2.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst2_2.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst2_2.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst3_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst3_2 As collenge_mst3_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst3_2 = CType(Me.Table,collenge_mst3_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst3_2.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst3_2.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst3_2.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst3_2' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst3_2.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst3_2.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst3_2.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst4_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst4_2 As collenge_mst4_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst4_2 = CType(Me.Table,collenge_mst4_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst4_2.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst4_2.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst4_2.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst4_2' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst4_2.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst4_2.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst4_2.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst5_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst5_2 As collenge_mst5_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst5_2 = CType(Me.Table,collenge_mst5_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst5_2.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst5_2.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst5_2.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst5_2' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst5_2.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst5_2.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst5_2.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst6_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst6_2 As collenge_mst6_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst6_2 = CType(Me.Table,collenge_mst6_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst6_2.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst6_2.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst6_2.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst6_2' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst6_2.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst6_2.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst6_2.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst7_2Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst7_2 As collenge_mst7_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst7_2 = CType(Me.Table,collenge_mst7_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst7_2.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst7_2.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst7_2.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst7_2' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst7_2.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst7_2.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst7_2.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst_3 As collenge_mst_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst_3 = CType(Me.Table,collenge_mst_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst_3.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst_3.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst_3.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst_3' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst_3.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst_3.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst_3.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst1_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst1_3 As collenge_mst1_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst1_3 = CType(Me.Table,collenge_mst1_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst1_3.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst1_3.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst1_3.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst1_3' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst1_3.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst1_3.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst1_3.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst2_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst2_3 As collenge_mst2_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst2_3 = CType(Me.Table,collenge_mst2_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst2_3.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst2_3.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst2_3.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst2_3' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst2_3.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst2_3.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst2_3.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst3_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst3_3 As collenge_mst3_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst3_3 = CType(Me.Table,collenge_mst3_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst3_3.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst3_3.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst3_3.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst3_3' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst3_3.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst3_3.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst3_3.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst4_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst4_3 As collenge_mst4_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst4_3 = CType(Me.Table,collenge_mst4_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst4_3.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst4_3.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst4_3.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst4_3' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst4_3.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst4_3.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst4_3.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst5_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst5_3 As collenge_mst5_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst5_3 = CType(Me.Table,collenge_mst5_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst5_3.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst5_3.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst5_3.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst5_3' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst5_3.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst5_3.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst5_3.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst6_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst6_3 As collenge_mst6_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst6_3 = CType(Me.Table,collenge_mst6_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst6_3.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst6_3.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst6_3.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst6_3' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst6_3.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst6_3.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst6_3.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst7_3Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst7_3 As collenge_mst7_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst7_3 = CType(Me.Table,collenge_mst7_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst7_3.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst7_3.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst7_3.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst7_3' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst7_3.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst7_3.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst7_3.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst_4 As collenge_mst_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst_4 = CType(Me.Table,collenge_mst_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst_4.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst_4.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst_4.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst_4' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst_4.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst_4.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst_4.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst1_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst1_4 As collenge_mst1_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst1_4 = CType(Me.Table,collenge_mst1_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst1_4.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst1_4.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst1_4.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst1_4' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst1_4.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst1_4.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst1_4.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst2_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst2_4 As collenge_mst2_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst2_4 = CType(Me.Table,collenge_mst2_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst2_4.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst2_4.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst2_4.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst2_4' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst2_4.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst2_4.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst2_4.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst3_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst3_4 As collenge_mst3_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst3_4 = CType(Me.Table,collenge_mst3_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst3_4.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst3_4.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst3_4.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst3_4' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst3_4.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst3_4.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst3_4.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst4_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst4_4 As collenge_mst4_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst4_4 = CType(Me.Table,collenge_mst4_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst4_4.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst4_4.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst4_4.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst4_4' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst4_4.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst4_4.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst4_4.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst5_5Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst5_5 As collenge_mst5_5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst5_5 = CType(Me.Table,collenge_mst5_5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst5_5.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst5_5.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst5_5.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst5_5' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst5_5.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst5_5.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst5_5.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst6_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst6_4 As collenge_mst6_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst6_4 = CType(Me.Table,collenge_mst6_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst6_4.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst6_4.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst6_4.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst6_4' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst6_4.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst6_4.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst6_4.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class collenge_mst7_4Row
        Inherits Global.System.Data.DataRow
        
        Private tablecollenge_mst7_4 As collenge_mst7_4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecollenge_mst7_4 = CType(Me.Table,collenge_mst7_4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_mno() As Long
            Get
                Return CType(Me(Me.tablecollenge_mst7_4.collenge_mnoColumn),Long)
            End Get
            Set
                Me(Me.tablecollenge_mst7_4.collenge_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property collenge_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecollenge_mst7_4.collenge_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'collenge_mst7_4' にある列 'collenge_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablecollenge_mst7_4.collenge_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iscollenge_nameNull() As Boolean
            Return Me.IsNull(Me.tablecollenge_mst7_4.collenge_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setcollenge_nameNull()
            Me(Me.tablecollenge_mst7_4.collenge_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_meRow
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me As school_mst_meDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me = CType(Me.Table,school_mst_meDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me1 As school_mst_me1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me1 = CType(Me.Table,school_mst_me1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me2 As school_mst_me2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me2 = CType(Me.Table,school_mst_me2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me3 As school_mst_me3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me3 = CType(Me.Table,school_mst_me3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me4Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me4 As school_mst_me4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me4 = CType(Me.Table,school_mst_me4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me4.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me4.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me4.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me4' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me4.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me4.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me4.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me5Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me5 As school_mst_me5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me5 = CType(Me.Table,school_mst_me5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me5.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me5.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me5.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me5' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me5.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me5.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me5.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me6Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me6 As school_mst_me6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me6 = CType(Me.Table,school_mst_me6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me6.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me6.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me6.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me6' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me6.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me6.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me6.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me7Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me7 As school_mst_me7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me7 = CType(Me.Table,school_mst_me7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me7.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me7.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me7.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me7' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me7.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me7.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me7.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me_1 As school_mst_me_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me_1 = CType(Me.Table,school_mst_me_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me1_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me1_1 As school_mst_me1_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me1_1 = CType(Me.Table,school_mst_me1_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me1_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me1_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me1_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me1_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me1_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me1_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me1_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me2_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me2_1 As school_mst_me2_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me2_1 = CType(Me.Table,school_mst_me2_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me2_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me2_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me2_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me2_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me2_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me2_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me2_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me3_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me3_1 As school_mst_me3_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me3_1 = CType(Me.Table,school_mst_me3_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me3_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me3_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me3_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me3_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me3_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me3_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me3_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me4_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me4_1 As school_mst_me4_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me4_1 = CType(Me.Table,school_mst_me4_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me4_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me4_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me4_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me4_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me4_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me4_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me4_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me5_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me5_1 As school_mst_me5_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me5_1 = CType(Me.Table,school_mst_me5_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me5_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me5_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me5_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me5_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me5_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me5_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me5_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me6_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me6_1 As school_mst_me6_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me6_1 = CType(Me.Table,school_mst_me6_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me6_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me6_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me6_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me6_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me6_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me6_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me6_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me7_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me7_1 As school_mst_me7_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me7_1 = CType(Me.Table,school_mst_me7_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me7_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me7_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me7_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me7_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me7_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me7_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me7_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me_2 As school_mst_me_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me_2 = CType(Me.Table,school_mst_me_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me1_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me1_2 As school_mst_me1_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me1_2 = CType(Me.Table,school_mst_me1_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me1_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me1_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me1_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me1_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me1_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me1_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me1_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me2_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me2_2 As school_mst_me2_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me2_2 = CType(Me.Table,school_mst_me2_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me2_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me2_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me2_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me2_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me2_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me2_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me2_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me3_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me3_2 As school_mst_me3_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me3_2 = CType(Me.Table,school_mst_me3_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me3_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me3_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me3_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me3_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me3_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me3_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me3_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me4_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me4_2 As school_mst_me4_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me4_2 = CType(Me.Table,school_mst_me4_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me4_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me4_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me4_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me4_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me4_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me4_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me4_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me5_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me5_2 As school_mst_me5_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me5_2 = CType(Me.Table,school_mst_me5_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me5_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me5_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me5_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me5_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me5_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me5_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me5_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me6_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me6_2 As school_mst_me6_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me6_2 = CType(Me.Table,school_mst_me6_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me6_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me6_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me6_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me6_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me6_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me6_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me6_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me7_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me7_2 As school_mst_me7_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me7_2 = CType(Me.Table,school_mst_me7_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me7_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me7_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me7_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me7_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me7_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me7_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me7_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me_3 As school_mst_me_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me_3 = CType(Me.Table,school_mst_me_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me1_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me1_3 As school_mst_me1_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me1_3 = CType(Me.Table,school_mst_me1_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me1_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me1_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me1_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me1_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me1_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me1_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me1_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me2_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me2_3 As school_mst_me2_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me2_3 = CType(Me.Table,school_mst_me2_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me2_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me2_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me2_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me2_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me2_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me2_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me2_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me3_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me3_3 As school_mst_me3_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me3_3 = CType(Me.Table,school_mst_me3_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me3_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me3_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me3_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me3_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me3_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me3_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me3_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me4_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me4_3 As school_mst_me4_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me4_3 = CType(Me.Table,school_mst_me4_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me4_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me4_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me4_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me4_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me4_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me4_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me4_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me5_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me5_3 As school_mst_me5_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me5_3 = CType(Me.Table,school_mst_me5_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me5_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me5_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me5_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me5_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me5_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me5_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me5_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me6_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me6_3 As school_mst_me6_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me6_3 = CType(Me.Table,school_mst_me6_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me6_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me6_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me6_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me6_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me6_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me6_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me6_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_me7_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_me7_3 As school_mst_me7_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_me7_3 = CType(Me.Table,school_mst_me7_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_me7_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_me7_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_me7_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_me7_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_me7_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_me7_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_me7_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_seRow
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se As school_mst_seDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se = CType(Me.Table,school_mst_seDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se_1 As school_mst_se_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se_1 = CType(Me.Table,school_mst_se_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se_2 As school_mst_se_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se_2 = CType(Me.Table,school_mst_se_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se_3 As school_mst_se_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se_3 = CType(Me.Table,school_mst_se_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se1 As school_mst_se1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se1 = CType(Me.Table,school_mst_se1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se2 As school_mst_se2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se2 = CType(Me.Table,school_mst_se2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se3 As school_mst_se3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se3 = CType(Me.Table,school_mst_se3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se4Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se4 As school_mst_se4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se4 = CType(Me.Table,school_mst_se4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se4.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se4.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se4.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se4' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se4.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se4.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se4.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se5Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se5 As school_mst_se5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se5 = CType(Me.Table,school_mst_se5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se5.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se5.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se5.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se5' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se5.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se5.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se5.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se6Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se6 As school_mst_se6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se6 = CType(Me.Table,school_mst_se6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se6.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se6.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se6.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se6' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se6.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se6.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se6.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se7Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se7 As school_mst_se7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se7 = CType(Me.Table,school_mst_se7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se7.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se7.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se7.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se7' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se7.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se7.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se7.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se1_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se1_1 As school_mst_se1_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se1_1 = CType(Me.Table,school_mst_se1_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se1_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se1_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se1_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se1_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se1_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se1_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se1_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se2_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se2_1 As school_mst_se2_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se2_1 = CType(Me.Table,school_mst_se2_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se2_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se2_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se2_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se2_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se2_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se2_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se2_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se3_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se3_1 As school_mst_se3_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se3_1 = CType(Me.Table,school_mst_se3_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se3_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se3_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se3_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se3_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se3_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se3_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se3_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se4_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se4_1 As school_mst_se4_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se4_1 = CType(Me.Table,school_mst_se4_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se4_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se4_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se4_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se4_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se4_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se4_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se4_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se5_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se5_1 As school_mst_se5_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se5_1 = CType(Me.Table,school_mst_se5_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se5_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se5_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se5_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se5_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se5_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se5_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se5_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se6_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se6_1 As school_mst_se6_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se6_1 = CType(Me.Table,school_mst_se6_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se6_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se6_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se6_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se6_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se6_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se6_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se6_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se7_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se7_1 As school_mst_se7_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se7_1 = CType(Me.Table,school_mst_se7_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se7_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se7_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se7_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se7_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se7_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se7_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se7_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se1_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se1_2 As school_mst_se1_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se1_2 = CType(Me.Table,school_mst_se1_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se1_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se1_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se1_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se1_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se1_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se1_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se1_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se2_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se2_2 As school_mst_se2_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se2_2 = CType(Me.Table,school_mst_se2_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se2_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se2_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se2_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se2_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se2_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se2_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se2_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se3_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se3_2 As school_mst_se3_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se3_2 = CType(Me.Table,school_mst_se3_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se3_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se3_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se3_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se3_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se3_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se3_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se3_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se4_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se4_2 As school_mst_se4_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se4_2 = CType(Me.Table,school_mst_se4_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se4_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se4_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se4_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se4_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se4_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se4_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se4_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se5_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se5_2 As school_mst_se5_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se5_2 = CType(Me.Table,school_mst_se5_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se5_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se5_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se5_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se5_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se5_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se5_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se5_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se6_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se6_2 As school_mst_se6_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se6_2 = CType(Me.Table,school_mst_se6_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se6_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se6_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se6_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se6_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se6_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se6_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se6_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se7_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se7_2 As school_mst_se7_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se7_2 = CType(Me.Table,school_mst_se7_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se7_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se7_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se7_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se7_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se7_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se7_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se7_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se1_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se1_3 As school_mst_se1_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se1_3 = CType(Me.Table,school_mst_se1_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se1_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se1_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se1_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se1_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se1_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se1_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se1_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se2_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se2_3 As school_mst_se2_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se2_3 = CType(Me.Table,school_mst_se2_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se2_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se2_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se2_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se2_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se2_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se2_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se2_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se3_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se3_3 As school_mst_se3_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se3_3 = CType(Me.Table,school_mst_se3_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se3_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se3_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se3_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se3_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se3_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se3_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se3_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se4_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se4_3 As school_mst_se4_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se4_3 = CType(Me.Table,school_mst_se4_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se4_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se4_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se4_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se4_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se4_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se4_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se4_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se5_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se5_3 As school_mst_se5_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se5_3 = CType(Me.Table,school_mst_se5_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se5_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se5_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se5_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se5_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se5_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se5_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se5_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se6_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se6_3 As school_mst_se6_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se6_3 = CType(Me.Table,school_mst_se6_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se6_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se6_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se6_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se6_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se6_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se6_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se6_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_se7_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_se7_3 As school_mst_se7_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_se7_3 = CType(Me.Table,school_mst_se7_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_se7_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_se7_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_se7_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_se7_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_se7_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_se7_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_se7_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_miRow
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi As school_mst_miDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi = CType(Me.Table,school_mst_miDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi1 As school_mst_mi1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi1 = CType(Me.Table,school_mst_mi1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi2 As school_mst_mi2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi2 = CType(Me.Table,school_mst_mi2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi3 As school_mst_mi3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi3 = CType(Me.Table,school_mst_mi3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi4Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi4 As school_mst_mi4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi4 = CType(Me.Table,school_mst_mi4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi4.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi4.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi4.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi4' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi4.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi4.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi4.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi5Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi5 As school_mst_mi5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi5 = CType(Me.Table,school_mst_mi5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi5.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi5.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi5.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi5' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi5.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi5.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi5.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi6Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi6 As school_mst_mi6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi6 = CType(Me.Table,school_mst_mi6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi6.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi6.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi6.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi6' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi6.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi6.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi6.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi7Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi7 As school_mst_mi7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi7 = CType(Me.Table,school_mst_mi7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi7.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi7.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi7.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi7' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi7.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi7.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi7.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi_1 As school_mst_mi_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi_1 = CType(Me.Table,school_mst_mi_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi1_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi1_1 As school_mst_mi1_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi1_1 = CType(Me.Table,school_mst_mi1_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi1_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi1_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi1_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi1_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi1_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi1_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi1_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi2_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi2_1 As school_mst_mi2_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi2_1 = CType(Me.Table,school_mst_mi2_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi2_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi2_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi2_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi2_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi2_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi2_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi2_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi4_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi4_1 As school_mst_mi4_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi4_1 = CType(Me.Table,school_mst_mi4_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi4_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi4_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi4_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi4_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi4_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi4_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi4_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi3_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi3_1 As school_mst_mi3_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi3_1 = CType(Me.Table,school_mst_mi3_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi3_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi3_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi3_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi3_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi3_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi3_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi3_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi5_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi5_1 As school_mst_mi5_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi5_1 = CType(Me.Table,school_mst_mi5_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi5_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi5_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi5_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi5_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi5_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi5_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi5_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi6_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi6_1 As school_mst_mi6_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi6_1 = CType(Me.Table,school_mst_mi6_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi6_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi6_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi6_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi6_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi6_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi6_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi6_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi7_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi7_1 As school_mst_mi7_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi7_1 = CType(Me.Table,school_mst_mi7_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi7_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi7_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi7_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi7_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi7_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi7_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi7_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi_2 As school_mst_mi_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi_2 = CType(Me.Table,school_mst_mi_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi1_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi1_2 As school_mst_mi1_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi1_2 = CType(Me.Table,school_mst_mi1_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi1_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi1_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi1_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi1_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi1_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi1_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi1_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi2_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi2_2 As school_mst_mi2_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi2_2 = CType(Me.Table,school_mst_mi2_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi2_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi2_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi2_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi2_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi2_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi2_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi2_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi3_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi3_2 As school_mst_mi3_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi3_2 = CType(Me.Table,school_mst_mi3_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi3_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi3_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi3_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi3_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi3_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi3_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi3_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi4_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi4_2 As school_mst_mi4_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi4_2 = CType(Me.Table,school_mst_mi4_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi4_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi4_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi4_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi4_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi4_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi4_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi4_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi5_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi5_2 As school_mst_mi5_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi5_2 = CType(Me.Table,school_mst_mi5_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi5_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi5_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi5_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi5_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi5_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi5_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi5_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi6_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi6_2 As school_mst_mi6_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi6_2 = CType(Me.Table,school_mst_mi6_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi6_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi6_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi6_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi6_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi6_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi6_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi6_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi7_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi7_2 As school_mst_mi7_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi7_2 = CType(Me.Table,school_mst_mi7_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi7_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi7_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi7_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi7_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi7_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi7_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi7_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi_3 As school_mst_mi_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi_3 = CType(Me.Table,school_mst_mi_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi1_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi1_3 As school_mst_mi1_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi1_3 = CType(Me.Table,school_mst_mi1_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi1_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi1_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi1_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi1_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi1_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi1_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi1_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi2_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi2_3 As school_mst_mi2_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi2_3 = CType(Me.Table,school_mst_mi2_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi2_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi2_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi2_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi2_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi2_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi2_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi2_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi3_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi3_3 As school_mst_mi3_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi3_3 = CType(Me.Table,school_mst_mi3_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi3_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi3_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi3_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi3_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi3_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi3_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi3_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi4_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi4_3 As school_mst_mi4_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi4_3 = CType(Me.Table,school_mst_mi4_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi4_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi4_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi4_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi4_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi4_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi4_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi4_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi5_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi5_3 As school_mst_mi5_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi5_3 = CType(Me.Table,school_mst_mi5_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi5_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi5_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi5_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi5_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi5_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi5_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi5_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi6_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi6_3 As school_mst_mi6_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi6_3 = CType(Me.Table,school_mst_mi6_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi6_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi6_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi6_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi6_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi6_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi6_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi6_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_mi7_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_mi7_3 As school_mst_mi7_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_mi7_3 = CType(Me.Table,school_mst_mi7_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_mi7_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_mi7_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_mi7_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_mi7_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_mi7_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_mi7_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_mi7_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_siRow
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si As school_mst_siDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si = CType(Me.Table,school_mst_siDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si1 As school_mst_si1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si1 = CType(Me.Table,school_mst_si1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si2 As school_mst_si2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si2 = CType(Me.Table,school_mst_si2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si3 As school_mst_si3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si3 = CType(Me.Table,school_mst_si3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si4Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si4 As school_mst_si4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si4 = CType(Me.Table,school_mst_si4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si4.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si4.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si4.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si4' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si4.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si4.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si4.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si5Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si5 As school_mst_si5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si5 = CType(Me.Table,school_mst_si5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si5.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si5.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si5.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si5' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si5.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si5.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si5.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si6Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si6 As school_mst_si6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si6 = CType(Me.Table,school_mst_si6DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si6.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si6.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si6.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si6' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si6.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si6.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si6.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si7Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si7 As school_mst_si7DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si7 = CType(Me.Table,school_mst_si7DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si7.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si7.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si7.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si7' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si7.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si7.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si7.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si_1 As school_mst_si_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si_1 = CType(Me.Table,school_mst_si_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si1_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si1_1 As school_mst_si1_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si1_1 = CType(Me.Table,school_mst_si1_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si1_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si1_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si1_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si1_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si1_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si1_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si1_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si2_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si2_1 As school_mst_si2_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si2_1 = CType(Me.Table,school_mst_si2_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si2_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si2_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si2_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si2_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si2_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si2_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si2_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si3_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si3_1 As school_mst_si3_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si3_1 = CType(Me.Table,school_mst_si3_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si3_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si3_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si3_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si3_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si3_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si3_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si3_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si4_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si4_1 As school_mst_si4_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si4_1 = CType(Me.Table,school_mst_si4_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si4_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si4_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si4_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si4_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si4_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si4_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si4_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si5_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si5_1 As school_mst_si5_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si5_1 = CType(Me.Table,school_mst_si5_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si5_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si5_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si5_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si5_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si5_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si5_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si5_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si6_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si6_1 As school_mst_si6_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si6_1 = CType(Me.Table,school_mst_si6_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si6_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si6_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si6_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si6_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si6_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si6_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si6_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si7_1Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si7_1 As school_mst_si7_1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si7_1 = CType(Me.Table,school_mst_si7_1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si7_1.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si7_1.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si7_1.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si7_1' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si7_1.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si7_1.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si7_1.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si_2 As school_mst_si_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si_2 = CType(Me.Table,school_mst_si_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si1_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si1_2 As school_mst_si1_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si1_2 = CType(Me.Table,school_mst_si1_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si1_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si1_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si1_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si1_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si1_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si1_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si1_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si2_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si2_2 As school_mst_si2_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si2_2 = CType(Me.Table,school_mst_si2_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si2_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si2_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si2_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si2_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si2_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si2_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si2_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si3_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si3_2 As school_mst_si3_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si3_2 = CType(Me.Table,school_mst_si3_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si3_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si3_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si3_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si3_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si3_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si3_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si3_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si4_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si4_2 As school_mst_si4_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si4_2 = CType(Me.Table,school_mst_si4_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si4_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si4_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si4_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si4_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si4_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si4_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si4_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si5_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si5_2 As school_mst_si5_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si5_2 = CType(Me.Table,school_mst_si5_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si5_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si5_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si5_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si5_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si5_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si5_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si5_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si6_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si6_2 As school_mst_si6_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si6_2 = CType(Me.Table,school_mst_si6_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si6_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si6_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si6_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si6_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si6_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si6_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si6_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si7_2Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si7_2 As school_mst_si7_2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si7_2 = CType(Me.Table,school_mst_si7_2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si7_2.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si7_2.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si7_2.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si7_2' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si7_2.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si7_2.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si7_2.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si_3 As school_mst_si_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si_3 = CType(Me.Table,school_mst_si_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si1_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si1_3 As school_mst_si1_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si1_3 = CType(Me.Table,school_mst_si1_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si1_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si1_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si1_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si1_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si1_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si1_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si1_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si2_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si2_3 As school_mst_si2_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si2_3 = CType(Me.Table,school_mst_si2_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si2_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si2_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si2_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si2_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si2_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si2_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si2_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si3_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si3_3 As school_mst_si3_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si3_3 = CType(Me.Table,school_mst_si3_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si3_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si3_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si3_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si3_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si3_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si3_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si3_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si4_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si4_3 As school_mst_si4_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si4_3 = CType(Me.Table,school_mst_si4_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si4_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si4_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si4_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si4_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si4_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si4_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si4_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si5_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si5_3 As school_mst_si5_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si5_3 = CType(Me.Table,school_mst_si5_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si5_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si5_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si5_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si5_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si5_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si5_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si5_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si6_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si6_3 As school_mst_si6_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si6_3 = CType(Me.Table,school_mst_si6_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si6_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si6_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si6_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si6_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si6_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si6_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si6_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class school_mst_si7_3Row
        Inherits Global.System.Data.DataRow
        
        Private tableschool_mst_si7_3 As school_mst_si7_3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool_mst_si7_3 = CType(Me.Table,school_mst_si7_3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_mno() As Long
            Get
                Return CType(Me(Me.tableschool_mst_si7_3.school_mnoColumn),Long)
            End Get
            Set
                Me(Me.tableschool_mst_si7_3.school_mnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property school_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool_mst_si7_3.school_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'school_mst_si7_3' にある列 'school_name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableschool_mst_si7_3.school_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isschool_nameNull() As Boolean
            Return Me.IsNull(Me.tableschool_mst_si7_3.school_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setschool_nameNull()
            Me(Me.tableschool_mst_si7_3.school_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
