' Excel の Range オブジェクト (Microsoft.Office.Interop.Excel.Range) の代わり。

Public Class Range

    ''' <summary>
    ''' A range here is always one cell, whereas a multi-cell Excel range's Value is a
    ''' two-dimensional array.
    ''' </summary>
    Private ReadOnly _sheet As Worksheet
    Private ReadOnly _row As Integer
    Private ReadOnly _column As Integer

    Friend Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal column As Integer)
        _sheet = sheet
        _row = row
        _column = column
    End Sub

    ''' <summary>
    ''' この範囲の左上から数えた (行, 列) のセル。代入はそのセルの値になる。
    ''' </summary>
    Default Public Property Item(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Object
        Get
            Return New Range(_sheet, _row + RowIndex - 1, _column + ColumnIndex - 1)
        End Get
        Set(ByVal value As Object)
            _sheet.SetValue(_row + RowIndex - 1, _column + ColumnIndex - 1, value)
        End Set
    End Property

    ''' <summary>
    ''' 左上のセルの値（数値は Double、文字列は String、空は Nothing）。
    ''' </summary>
    Public Property Value As Object
        Get
            Return _sheet.GetValue(_row, _column)
        End Get
        Set(ByVal value As Object)
            _sheet.SetValue(_row, _column, value)
        End Set
    End Property

End Class
