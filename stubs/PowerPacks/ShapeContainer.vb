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

    ''' <summary>
    ''' フォームの拡大縮小 (AutoScaleMode) に合わせて、線の座標も拡大縮小する。
    ''' </summary>
    Protected Overrides Sub ScaleControl(ByVal factor As System.Drawing.SizeF, ByVal specified As BoundsSpecified)
        MyBase.ScaleControl(factor, specified)
        If (specified And BoundsSpecified.Location) = 0 Then Return
        For Each item As Shape In _shapes
            Dim line As LineShape = TryCast(item, LineShape)
            If line IsNot Nothing Then
                line.X1 = CInt(line.X1 * factor.Width) : line.X2 = CInt(line.X2 * factor.Width)
                line.Y1 = CInt(line.Y1 * factor.Height) : line.Y2 = CInt(line.Y2 * factor.Height)
            End If
        Next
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
