' Excel の Worksheet オブジェクト (Microsoft.Office.Interop.Excel.Worksheet) の代わり。
' セルは SpreadsheetML の <Table> から読み、保存のときに書き戻す。
Imports System.Globalization

Public Class Worksheet

    Private Shared ReadOnly ss As XNamespace = Workbook.ss

    Private ReadOnly _parent As Workbook
    Private ReadOnly _element As XElement
    ' 行番号ごとのテンプレートの <Row>（属性を保存時に引き継ぐ）
    Private ReadOnly _rows As New Dictionary(Of Integer, XElement)
    Private ReadOnly _cells As New Dictionary(Of Long, Cell)
    ' 値が変わるたびに増える。表示ウィンドウが見て描き直す。
    Friend Version As Integer

    Private Class Cell
        Public Row As Integer
        Public Column As Integer
        ' テンプレートの <Cell>（ss:StyleID、ss:Formula などの属性を保存時に引き継ぐ）
        Public Element As XElement
        Public Value As Object
    End Class

    Friend Sub New(ByVal parent As Workbook, ByVal element As XElement)
        _parent = parent
        _element = element
        Dim table As XElement = element.Element(ss + "Table")
        If table Is Nothing Then Return
        Dim r As Integer = 0
        For Each row As XElement In table.Elements(ss + "Row")
            r = IndexOf(row, r + 1)
            _rows(r) = row
            Dim c As Integer = 0
            For Each cellElement As XElement In row.Elements(ss + "Cell")
                c = IndexOf(cellElement, c + 1)
                ' A formula cell keeps the value saved in the file and is never recalculated here,
                ' unlike Excel.
                _cells(Key(r, c)) = New Cell With {.Row = r, .Column = c, .Element = cellElement, .Value = ReadData(cellElement.Element(ss + "Data"))}
                c += IntAttribute(cellElement, "MergeAcross")
            Next
            r += IntAttribute(row, "Span")
        Next
    End Sub

    ''' <summary>
    ''' Name is read-only here, unlike Excel, where setting Name renames the sheet.
    ''' </summary>
    Public ReadOnly Property Name As String
        Get
            Return CStr(_element.Attribute(ss + "Name"))
        End Get
    End Property

    ''' <summary>
    ''' シート全体のセル。Cells(行, 列) = 値 で 1 つのセルに書く。
    ''' </summary>
    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Me, 1, 1)
        End Get
    End Property

    ''' <summary>
    ''' Excel と同じく、このシートのあるブック全体を Filename に保存する。
    ''' </summary>
    Public Sub SaveAs(ByVal Filename As String)
        _parent.SaveAs(Filename)
    End Sub

    Friend Function GetValue(ByVal row As Integer, ByVal column As Integer) As Object
        Dim cell As Cell = Nothing
        If _cells.TryGetValue(Key(row, column), cell) Then Return cell.Value
        Return Nothing
    End Function

    Friend Sub SetValue(ByVal row As Integer, ByVal column As Integer, ByVal value As Object)
        If TypeOf value Is Range Then value = DirectCast(value, Range).Value
        Dim cell As Cell = Nothing
        If Not _cells.TryGetValue(Key(row, column), cell) Then
            cell = New Cell With {.Row = row, .Column = column, .Element = New XElement(ss + "Cell")}
            _cells(Key(row, column)) = cell
        End If
        ' 値を入れたセルの式は Excel と同じく消える
        cell.Element.SetAttributeValue(ss + "Formula", Nothing)
        ' The object is kept as given, so an Integer reads back as Integer, unlike Excel, which
        ' returns a Double for a plain number.
        cell.Value = value
        Version += 1
    End Sub

    ''' <summary>
    ''' 表示用: 値のあるセル（式だけのセルは式）の (行, 列, 文字列)。
    ''' </summary>
    Friend Iterator Function FilledCells() As IEnumerable(Of Tuple(Of Integer, Integer, String))
        For Each cell As Cell In _cells.Values
            Dim text As String = If(cell.Value Is Nothing, CStr(cell.Element.Attribute(ss + "Formula")), Convert.ToString(cell.Value))
            If Not String.IsNullOrEmpty(text) Then Yield Tuple.Create(cell.Row, cell.Column, text)
        Next
    End Function

    ''' <summary>
    ''' 今のセルの値で <Table> の行を書き直す（列の定義と Table 以外の要素はそのまま）。
    ''' </summary>
    Friend Sub WriteTable()
        Dim table As XElement = _element.Element(ss + "Table")
        If table Is Nothing Then
            table = New XElement(ss + "Table")
            Dim names As XElement = _element.Element(ss + "Names")
            If names IsNot Nothing Then names.AddAfterSelf(table) Else _element.AddFirst(table)
        End If
        ' 行数・列数の宣言が実際より少ないと Excel が開けないので外す
        table.SetAttributeValue(ss + "ExpandedRowCount", Nothing)
        table.SetAttributeValue(ss + "ExpandedColumnCount", Nothing)
        table.Elements(ss + "Row").Remove()

        Dim byRow = _cells.Values.ToLookup(Function(x) x.Row)
        For Each r As Integer In _rows.Keys.Union(byRow.Select(Function(g) g.Key)).OrderBy(Function(x) x)
            Dim row As New XElement(ss + "Row", New XAttribute(ss + "Index", r))
            If _rows.ContainsKey(r) Then row.Add(_rows(r).Attributes().Where(Function(a) a.Name <> ss + "Index" AndAlso a.Name <> ss + "Span"))
            For Each cell As Cell In byRow(r).OrderBy(Function(x) x.Column)
                Dim data As XElement = DataElement(cell.Value)
                Dim attributes = cell.Element.Attributes().Where(Function(a) a.Name <> ss + "Index").ToList()
                If data Is Nothing AndAlso attributes.Count = 0 Then Continue For
                row.Add(New XElement(ss + "Cell", New XAttribute(ss + "Index", cell.Column), attributes, data,
                                     cell.Element.Elements().Where(Function(x) x.Name <> ss + "Data")))
            Next
            If row.HasElements OrElse row.Attributes().Count() > 1 Then table.Add(row)
        Next
    End Sub

    Private Shared Function Key(ByVal row As Integer, ByVal column As Integer) As Long
        Return CLng(row) * 100000 + column
    End Function

    Private Shared Function IndexOf(ByVal element As XElement, ByVal implied As Integer) As Integer
        Dim index As XAttribute = element.Attribute(ss + "Index")
        If index Is Nothing Then Return implied
        Return CInt(index.Value)
    End Function

    Private Shared Function IntAttribute(ByVal element As XElement, ByVal name As String) As Integer
        Dim attribute As XAttribute = element.Attribute(ss + name)
        If attribute Is Nothing Then Return 0
        Return CInt(attribute.Value)
    End Function

    Private Shared Function ReadData(ByVal data As XElement) As Object
        If data Is Nothing Then Return Nothing
        Select Case CStr(data.Attribute(ss + "Type"))
            Case "Number"
                Return Double.Parse(data.Value, NumberStyles.Float, CultureInfo.InvariantCulture)
            Case "Boolean"
                Return data.Value = "1"
            Case "DateTime"
                Return DateTime.Parse(data.Value, CultureInfo.InvariantCulture)
            Case Else
                ' Error cells, like strings, come back as their text here, unlike Excel, which
                ' returns an Int32 error code for them.
                Return data.Value
        End Select
    End Function

    Private Shared Function DataElement(ByVal value As Object) As XElement
        If value Is Nothing OrElse TypeOf value Is DBNull OrElse Equals(value, "") Then Return Nothing
        Dim type As String
        Dim text As String
        Select Case System.Type.GetTypeCode(value.GetType())
            Case TypeCode.Boolean
                type = "Boolean"
                text = If(CBool(value), "1", "0")
            Case TypeCode.DateTime
                type = "DateTime"
                text = CDate(value).ToString("yyyy-MM-dd\THH:mm:ss.fff", CultureInfo.InvariantCulture)
            Case TypeCode.Double, TypeCode.Single
                Dim d As Double = Convert.ToDouble(value)
                If Double.IsNaN(d) OrElse Double.IsInfinity(d) Then
                    ' Excel の表示と同じ。"NaN" は Number として開けない
                    type = "Error"
                    text = "#NUM!"
                Else
                    type = "Number"
                    text = d.ToString("R", CultureInfo.InvariantCulture)
                End If
            Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                 TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal
                type = "Number"
                text = Convert.ToString(value, CultureInfo.InvariantCulture)
            Case Else
                type = "String"
                ' Strings are saved as text even when they look like numbers or dates, unlike
                ' Excel, which converts an assigned string as if it were typed.
                text = value.ToString()
        End Select
        Return New XElement(ss + "Data", New XAttribute(ss + "Type", type), text)
    End Function

End Class
