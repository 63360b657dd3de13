' Designer-side partial declaration of a Windows Forms form holding two publicly settable untyped
' references.
Imports Microsoft.Office.Interop
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both fields are typed Object, so any value fits and callers must cast before use.
    ''' </summary>
    Public cals As Object
    Public obj As Object
End Class
