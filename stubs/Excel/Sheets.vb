' Excel の Sheets コレクション (Microsoft.Office.Interop.Excel.Sheets) の代わり。

Public Class Sheets

    Private ReadOnly _sheets As List(Of Worksheet)

    Friend Sub New(ByVal sheets As List(Of Worksheet))
        _sheets = sheets
    End Sub

    ''' <summary>
    ''' 1 から数えた番号か、シート名でシートを返す。無ければ Excel と同じくエラー。
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
        Get
            If TypeOf Index Is String Then
                For Each sheet As Worksheet In _sheets
                    If String.Equals(sheet.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return sheet
                Next
            Else
                Dim i As Integer = CInt(Index)
                If i >= 1 AndAlso i <= _sheets.Count Then Return _sheets(i - 1)
            End If
            Throw New System.Runtime.InteropServices.COMException("インデックスが有効範囲にありません。", &H8002000B)
        End Get
    End Property

    ''' <summary>
    ''' Gives the backing list itself, not a copy; Excel's Sheets has no such member.
    ''' </summary>
    Friend ReadOnly Property Items As List(Of Worksheet)
        Get
            Return _sheets
        End Get
    End Property

End Class
