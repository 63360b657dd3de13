' Excel の Workbook オブジェクト (Microsoft.Office.Interop.Excel.Workbook) の代わり。
' ブックは SpreadsheetML 2003 (Excel 2003 XML、テキスト) のファイルとして読み書きする。

Public Class Workbook

    Friend Shared ReadOnly ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"

    Private ReadOnly _document As XDocument
    Private ReadOnly _worksheets As Sheets
    Private _path As String
    Private _window As WorkbookWindow
    Private _closed As Boolean

    Friend Sub New(ByVal path As String)
        _path = NativePath(path)
        _document = XDocument.Load(_path)
        Dim sheets As New List(Of Worksheet)
        For Each element As XElement In _document.Root.Elements(ss + "Worksheet")
            sheets.Add(New Worksheet(Me, element))
        Next
        _worksheets = New Sheets(sheets)
    End Sub

    Public ReadOnly Property Worksheets As Sheets
        Get
            Return _worksheets
        End Get
    End Property

    ''' <summary>
    ''' ファイル名。ブックのウィンドウが閉じられた後は "" を返す。
    ''' </summary>
    Public ReadOnly Property Name As String
        Get
            ' Excel instead raises an error when a closed workbook's members are read.
            If _closed Then Return ""
            Return IO.Path.GetFileName(_path)
        End Get
    End Property

    ''' <summary>
    ''' 全シートの値を書き込んで path に保存する。以後のブック名は保存先のファイル名になる。
    ''' </summary>
    Friend Sub SaveAs(ByVal path As String)
        For Each sheet As Worksheet In _worksheets.Items
            sheet.WriteTable()
        Next
        ' 既定の名前空間の宣言を最後に置くと、要素は Excel の書くとおり接頭辞なしで書き出される
        Dim defaultNamespace As XAttribute = _document.Root.Attribute("xmlns")
        If defaultNamespace IsNot Nothing Then
            defaultNamespace.Remove()
            _document.Root.Add(defaultNamespace)
        End If
        _path = NativePath(path)
        ' The file is always SpreadsheetML XML here, while Excel's SaveAs takes a FileFormat
        ' argument that chooses the format.
        _document.Save(_path)
    End Sub

    Friend Sub ShowWindow(ByVal visible As Boolean)
        If _closed Then Return
        If visible Then
            If _window Is Nothing Then _window = New WorkbookWindow(Me)
            _window.Show()
        ElseIf _window IsNot Nothing Then
            _window.Hide()
        End If
    End Sub

    Friend Sub WindowClosed()
        _closed = True
        _window = Nothing
    End Sub

    Friend Shared Function NativePath(ByVal path As String) As String
        If IO.Path.DirectorySeparatorChar <> "\"c Then Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
        Return path
    End Function

End Class
