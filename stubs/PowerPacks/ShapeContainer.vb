' Visual Basic Power Packs の ShapeContainer (Microsoft.VisualBasic.PowerPacks.ShapeContainer) の代わり。
' 背景を透かしたコントロールで、Shapes の図形を描く。
Imports System.Windows.Forms

Public Class ShapeContainer
    Inherits UserControl

    Private ReadOnly _shapes As ShapeCollection

    Public Sub New()
        _shapes = New ShapeCollection(Me)
        SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer, True)
        BackColor = System.Drawing.Color.Transparent
    End Sub

    Public ReadOnly Property Shapes As ShapeCollection
        Get
            Return _shapes
        End Get
    End Property

    ''' <summary>
    ''' 図形は同じ親のコントロールの下に描かれるので、いつも一番奥に置く。
    ''' </summary>
    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        If Parent IsNot Nothing Then SendToBack()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each item As Shape In _shapes
            item.Draw(e.Graphics)
        Next
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            For Each item As Shape In New List(Of Shape)(_shapes)
                item.Dispose()
            Next
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
