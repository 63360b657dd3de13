' Excel の Application オブジェクト (Microsoft.Office.Interop.Excel.Application) の代わり。
' CreateObject("Excel.Application") は ProgId でこのクラスを作る。

<System.Runtime.InteropServices.ProgId("Excel.Application")>
Public Class Application

    Private ReadOnly _workbooks As Workbooks
    Private _visible As Boolean

    Public Sub New()
        _workbooks = New Workbooks(Me)
    End Sub

    Public ReadOnly Property Workbooks As Workbooks
        Get
            Return _workbooks
        End Get
    End Property

    ''' <summary>
    ''' 作業中のブック（最後に開いたブック）のシート。
    ''' </summary>
    Public ReadOnly Property Sheets As Sheets
        Get
            ' A book whose window the user closed stays the one whose sheets are returned here,
            ' unlike Excel, where closing a book removes it.
            Return _workbooks.Active.Worksheets
        End Get
    End Property

    ''' <summary>
    ''' True の間、開いている各ブックをウィンドウに表示する。
    ''' </summary>
    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(ByVal value As Boolean)
            _visible = value
            For Each book As Workbook In _workbooks.Opened
                book.ShowWindow(value)
            Next
        End Set
    End Property

    ''' <summary>
    ''' この代わりのものは確認を出さないので、値を持つだけ。
    ''' </summary>
    Public Property DisplayAlerts As Boolean = True

End Class
