' Excel のブックのウィンドウの代わり。Application.Visible の間、シートごとのタブに各セルの値を表で見せる。
' 利用者が閉じる（Excel と同じく Ctrl+W、Ctrl+F4 でも閉じる）と、ブックの Name は "" になる。
Imports System.Drawing
Imports System.Windows.Forms

Friend Class WorkbookWindow
    Inherits Form

    Private ReadOnly _book As Workbook
    Private ReadOnly _grids As New List(Of DataGridView)
    Private ReadOnly _versions As New List(Of Integer)
    Private WithEvents _timer As New Timer With {.Interval = 300}

    Friend Sub New(ByVal book As Workbook)
        _book = book
        Name = "EXCEL"
        Text = book.Name & " - Excel"
        Size = New Size(1000, 700)
        KeyPreview = True
        Dim tabs As New TabControl With {.Dock = DockStyle.Fill}
        For Each sheet As Worksheet In book.Worksheets.Items
            ' The grid is read-only, unlike an Excel window, where the user can type into cells.
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                               .AllowUserToDeleteRows = False, .RowHeadersWidth = 60}
            Dim page As New TabPage(sheet.Name)
            page.Controls.Add(grid)
            tabs.TabPages.Add(page)
            _grids.Add(grid)
            _versions.Add(-1)
        Next
        Controls.Add(tabs)
        FillGrids()
        _timer.Start()
    End Sub

    ''' <summary>
    ''' 値の変わったシートの表を描き直す。
    ''' </summary>
    Private Sub FillGrids() Handles _timer.Tick
        For i As Integer = 0 To _grids.Count - 1
            Dim sheet As Worksheet = _book.Worksheets.Items(i)
            If sheet.Version = _versions(i) Then Continue For
            _versions(i) = sheet.Version
            Dim cells = sheet.FilledCells().ToList()
            Dim grid As DataGridView = _grids(i)
            grid.Rows.Clear()
            grid.ColumnCount = Math.Max(1, cells.Select(Function(x) x.Item2).DefaultIfEmpty().Max())
            For c As Integer = 1 To grid.ColumnCount
                grid.Columns(c - 1).HeaderText = ColumnName(c)
                grid.Columns(c - 1).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            grid.RowCount = Math.Max(1, cells.Select(Function(x) x.Item1).DefaultIfEmpty().Max())
            For r As Integer = 1 To grid.RowCount
                grid.Rows(r - 1).HeaderCell.Value = r.ToString()
            Next
            For Each cell In cells
                grid(cell.Item2 - 1, cell.Item1 - 1).Value = cell.Item3
            Next
        Next
    End Sub

    Private Shared Function ColumnName(ByVal column As Integer) As String
        Dim name As String = ""
        Do While column > 0
            name = ChrW(AscW("A"c) + (column - 1) Mod 26) & name
            column = (column - 1) \ 26
        Loop
        Return name
    End Function

    Private Sub WorkbookWindow_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' The window closes at once without asking to save, unlike Excel, which asks when the book
        ' has unsaved changes.
        If e.KeyData = (Keys.Control Or Keys.W) OrElse e.KeyData = (Keys.Control Or Keys.F4) Then Close()
    End Sub

    Private Sub WorkbookWindow_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        _timer.Stop()
        _timer.Dispose()
        _book.WindowClosed()
    End Sub

End Class
