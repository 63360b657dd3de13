Option Strict Off
Option Explicit On

Namespace DataSet1TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
