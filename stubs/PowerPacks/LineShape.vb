' Visual Basic Power Packs の LineShape (Microsoft.VisualBasic.PowerPacks.LineShape) の代わり。
' ShapeContainer の上に (X1, Y1) から (X2, Y2) への線を描く。
Imports System.Drawing

Public Class LineShape
    Inherits Shape

    Private _x1, _y1, _x2, _y2 As Integer

    Public Property X1 As Integer
        Get
            Return _x1
        End Get
        Set(ByVal value As Integer)
            _x1 = value
            Invalidate()
        End Set
    End Property

    Public Property Y1 As Integer
        Get
            Return _y1
        End Get
        Set(ByVal value As Integer)
            _y1 = value
            Invalidate()
        End Set
    End Property

    Public Property X2 As Integer
        Get
            Return _x2
        End Get
        Set(ByVal value As Integer)
            _x2 = value
            Invalidate()
        End Set
    End Property

    Public Property Y2 As Integer
        Get
            Return _y2
        End Get
        Set(ByVal value As Integer)
            _y2 = value
            Invalidate()
        End Set
    End Property

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Using pen As New Pen(BorderColor, BorderWidth)
            ' Always a solid line; PowerPacks also applies BorderStyle dash patterns, which this
            ' stub lacks.
            g.DrawLine(pen, _x1, _y1, _x2, _y2)
        End Using
    End Sub

End Class
