' Visual Basic Power Packs の Shape (Microsoft.VisualBasic.PowerPacks.Shape) の代わり。線の図形の基になる。
Imports System.ComponentModel
Imports System.Drawing

Public MustInherit Class Shape
    Inherits Component

    Private _parent As ShapeContainer
    Private _borderColor As Color = SystemColors.WindowText
    Private _borderWidth As Integer = 1

    Public Property Name As String

    ''' <summary>
    ''' この図形を描く ShapeContainer。設定すると、その Shapes に入る。
    ''' </summary>
    Public Property Parent As ShapeContainer
        Get
            Return _parent
        End Get
        Set(ByVal value As ShapeContainer)
            If value Is _parent Then Return
            If _parent IsNot Nothing Then _parent.Shapes.Remove(Me)
            If value IsNot Nothing Then value.Shapes.Add(Me) Else _parent = Nothing
        End Set
    End Property

    Public Property BorderColor As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal value As Color)
            _borderColor = value
            Invalidate()
        End Set
    End Property

    Public Property BorderWidth As Integer
        Get
            Return _borderWidth
        End Get
        Set(ByVal value As Integer)
            _borderWidth = value
            Invalidate()
        End Set
    End Property

    Friend Sub SetParent(ByVal container As ShapeContainer)
        _parent = container
        Invalidate()
    End Sub

    Protected Sub Invalidate()
        If _parent IsNot Nothing Then _parent.Invalidate()
    End Sub

    Friend MustOverride Sub Draw(ByVal g As Graphics)

End Class
