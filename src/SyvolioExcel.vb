' Declares two public TextBox fields and a Common instance, obj, created with each SyvolioExcel
' object.
Partial Public Class SyvolioExcel
    Public plan_sel_family_no As TextBox

    Public sel_fami_pat_no As TextBox
    Public obj = New Common()

End Class
