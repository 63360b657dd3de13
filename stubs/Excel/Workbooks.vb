' Excel の Workbooks コレクション (Microsoft.Office.Interop.Excel.Workbooks) の代わり。

Public Class Workbooks

    Private ReadOnly _application As Application
    Private ReadOnly _books As New List(Of Workbook)

    Friend Sub New(ByVal application As Application)
        _application = application
    End Sub

    ''' <summary>
    ''' SpreadsheetML 2003 (XML) のブックを開く。Visible ならウィンドウにも出す。
    ''' </summary>
    Public Function Open(ByVal Filename As String) As Workbook
        Dim book As New Workbook(Filename)
        _books.Add(book)
        If _application.Visible Then book.ShowWindow(True)
        Return book
    End Function

    Friend ReadOnly Property Opened As List(Of Workbook)
        Get
            Return _books
        End Get
    End Property

    Friend ReadOnly Property Active As Workbook
        Get
            If _books.Count = 0 Then Throw New System.Runtime.InteropServices.COMException("開いているブックがありません。")
            ' The last opened book counts as active even after its window closes, unlike Excel.
            Return _books(_books.Count - 1)
        End Get
    End Property

End Class
