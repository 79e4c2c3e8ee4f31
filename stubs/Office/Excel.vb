' Stands in for Microsoft Excel ("Excel.Application"), which the program starts with CreateObject and drives
' through late-bound calls. It holds what the program writes (cells, formats, merges, pictures, page setup) and,
' when the program shows the workbook (Visible = True), saves it as an .xlsx file: an opened workbook back to its
' own file, a new one as KitapN.xlsx in the working directory. Workbooks.Open reads an .xlsx file.
Imports System.IO
Imports System.Runtime.InteropServices
Imports OfficeOpenXml

Namespace Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly _workbooks As Workbooks
        Private _visible As Boolean
        Private _selection As Range
        Friend Clipboard As CopiedBlock

        Public Sub New()
            _workbooks = New Workbooks(Me)
        End Sub

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        Friend Property ActiveWorkbook As Workbook
        Friend Property ActiveSheet As Worksheet

        ''' <summary>Showing Excel is where an export ends: every open workbook is saved then.</summary>
        Public Property Visible As Object
            Get
                Return _visible
            End Get
            Set(value As Object)
                _visible = CBool(value)
                If _visible Then
                    For Each book In _workbooks.Books
                        book.Save()
                    Next
                End If
            End Set
        End Property

        Public Property DisplayAlerts As Object = True

        Public ReadOnly Property Selection As Range
            Get
                Return _selection
            End Get
        End Property

        Friend Sub SetSelection(r As Range)
            _selection = r
        End Sub

        Public Function Cells(Optional RowIndex As Object = Nothing, Optional ColumnIndex As Object = Nothing) As Range
            Return Sheet().Cells(RowIndex, ColumnIndex)
        End Function

        Public Function Columns(Optional Index As Object = Nothing) As Range
            Return Sheet().Columns(Index)
        End Function

        Public Function Rows(Optional Index As Object = Nothing) As Range
            Return Sheet().Rows(Index)
        End Function

        Public Function Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Return Sheet().Range(Cell1, Cell2)
        End Function

        Public Sub Quit()
            _workbooks.Close()
        End Sub

        Private Function Sheet() As Worksheet
            If ActiveSheet Is Nothing Then Throw New InvalidOperationException("Acik bir calisma kitabi yok.")
            Return ActiveSheet
        End Function
    End Class

    Public Class Workbooks
        Private ReadOnly _app As Application
        Friend ReadOnly Books As New List(Of Workbook)

        Friend Sub New(app As Application)
            _app = app
        End Sub

        ''' <summary>A new workbook with Excel's three default sheets; it becomes the active one.</summary>
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            ' Template is ignored here. Excel builds the new workbook from the named template file
            ' when one is given.
            Dim book As New Workbook(_app, Nothing)
            For i = 1 To 3
                book.Worksheets.AddSheet("Sayfa" & i, book.Worksheets.Count)
            Next
            Books.Add(book)
            book.Activate()
            Return book
        End Function

        ''' <summary>Reads an .xlsx file into a workbook that becomes the active one.</summary>
        Public Function Open(Filename As Object) As Workbook
            Dim path As String = HostPath(CStr(Filename))
            Dim book As New Workbook(_app, path)
            Using p As New ExcelPackage(New FileInfo(path))
                For Each ws As ExcelWorksheet In p.Workbook.Worksheets
                    Dim sheet = book.Worksheets.AddSheet(ws.Name, book.Worksheets.Count)
                    If ws.Dimension Is Nothing Then Continue For
                    ' Only cell values are read, so formats, merges, pictures, widths and formulas
                    ' in the file are dropped, unlike Excel. Saving writes the file back without
                    ' them.
                    For r = ws.Dimension.Start.Row To ws.Dimension.End.Row
                        For c = ws.Dimension.Start.Column To ws.Dimension.End.Column
                            Dim v = ws.Cells(r, c).Value
                            If v IsNot Nothing Then sheet.SetValue(r, c, v)
                        Next
                    Next
                Next
            End Using
            If book.Worksheets.Count = 0 Then book.Worksheets.AddSheet("Sayfa1", 0)
            Books.Add(book)
            book.Activate()
            Return book
        End Function

        ''' <summary>Closes every workbook without saving, as Excel does once the user declines.</summary>
        Public Sub Close()
            Books.Clear()
            _app.ActiveWorkbook = Nothing
            _app.ActiveSheet = Nothing
            _app.SetSelection(Nothing)
        End Sub

        ''' <summary>Windows paths ("C:\a\b.xlsx" style separators) as this machine reads them.</summary>
        Friend Shared Function HostPath(p As String) As String
            Return p.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly App As Application
        Private ReadOnly _sheets As Sheets
        Private _path As String

        Friend Sub New(app As Application, path As String)
            Me.App = app
            _path = path
            _sheets = New Sheets(Me)
        End Sub

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return _sheets
            End Get
        End Property

        Public ReadOnly Property FullName As String
            Get
                Return _path
            End Get
        End Property

        Friend Sub Activate()
            App.ActiveWorkbook = Me
            App.ActiveSheet = _sheets.List(0)
            App.SetSelection(_sheets.List(0).Cells(1, 1))
        End Sub

        ''' <summary>Writes the workbook to its file (a new one gets the next free KitapN.xlsx in the working directory).</summary>
        Friend Sub Save()
            If _path Is Nothing Then
                Dim n As Integer = 1
                Do While File.Exists(Path.Combine(Environment.CurrentDirectory, "Kitap" & n & ".xlsx"))
                    n += 1
                Loop
                _path = Path.Combine(Environment.CurrentDirectory, "Kitap" & n & ".xlsx")
            End If
            Using p As New ExcelPackage()
                For Each s In _sheets.List
                    s.WriteTo(p.Workbook.Worksheets.Add(s.Name))
                Next
                p.SaveAs(New FileInfo(_path))
            End Using
        End Sub

        ''' <summary>Closes this workbook; it is not saved.</summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing)
            ' SaveChanges is ignored here. Excel saves the workbook first when it is True.
            App.Workbooks.Books.Remove(Me)
            If App.ActiveWorkbook Is Me Then
                App.ActiveWorkbook = Nothing
                App.ActiveSheet = Nothing
                App.SetSelection(Nothing)
            End If
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly _book As Workbook
        Friend ReadOnly List As New List(Of Worksheet)

        Friend Sub New(book As Workbook)
            _book = book
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                If TypeOf Index Is String Then
                    ' A name that matches no sheet throws InvalidOperationException in this stub,
                    ' where Excel raises a COM error.
                    Return List.First(Function(s) String.Equals(s.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                End If
                Return List(CInt(Index) - 1)
            End Get
        End Property

        ''' <summary>A new sheet before or after the given one (at the front when neither is given); it becomes active.</summary>
        Public Function Add(Optional Before As Object = Nothing, Optional After As Object = Nothing,
                            Optional Count As Object = Nothing, Optional Type As Object = Nothing) As Worksheet
            ' Count and Type are ignored, so exactly one worksheet is added. With neither Before
            ' nor After given, the stub inserts at the front, while Excel inserts before the
            ' active sheet.
            Dim at As Integer = 0
            If After IsNot Nothing Then
                at = List.IndexOf(CType(After, Worksheet)) + 1
            ElseIf Before IsNot Nothing Then
                at = List.IndexOf(CType(Before, Worksheet))
            End If
            Dim n As Integer = List.Count + 1
            Do While List.Any(Function(s) s.Name = "Sayfa" & n)
                n += 1
            Loop
            Dim sheet = AddSheet("Sayfa" & n, at)
            sheet.Select()
            Return sheet
        End Function

        Friend Function AddSheet(name As String, at As Integer) As Worksheet
            Dim sheet As New Worksheet(_book, name)
            List.Insert(at, sheet)
            Return sheet
        End Function
    End Class

    ''' <summary>A format set on a block of cells, kept in the order the program set it.</summary>
    Friend Class FormatOp
        Public R1, C1, R2, C2 As Integer
        Public Kind As String
        Public Value As Object

        Public Function Covers(r As Integer, c As Integer) As Boolean
            Return r >= R1 AndAlso r <= R2 AndAlso c >= C1 AndAlso c <= C2
        End Function
    End Class

    ''' <summary>What Range.Copy puts aside for Worksheet.Paste.</summary>
    Friend Class CopiedBlock
        Public Rows, Cols As Integer
        Public Values As New Dictionary(Of Long, Object)
        Public Ops As New List(Of FormatOp)
        Public Merges As New List(Of Integer())
    End Class

    Public Class Worksheet
        Friend Const MaxRow As Integer = 1048576
        Friend Const MaxCol As Integer = 16384
        Friend ReadOnly Book As Workbook
        Private _name As String
        Private ReadOnly _shapes As Shapes
        Private ReadOnly _pageSetup As New PageSetup()
        Friend ReadOnly Values As New Dictionary(Of Long, Object)
        Friend ReadOnly Ops As New List(Of FormatOp)
        Friend ReadOnly Merges As New List(Of Integer())
        Friend ReadOnly Pictures As New List(Of Picture)

        Friend Sub New(book As Workbook, name As String)
            Me.Book = book
            _name = name
            _shapes = New Shapes(Me)
        End Sub

        ''' <summary>Excel refuses a name over 31 characters, with any of \ / ? * [ ] :, or already in the book.</summary>
        Public Property Name As Object
            Get
                Return _name
            End Get
            Set(value As Object)
                Dim s As String = CStr(value)
                If s.Length = 0 OrElse s.Length > 31 OrElse s.IndexOfAny("\/?*[]:".ToCharArray()) >= 0 OrElse
                   Book.Worksheets.List.Any(Function(w) w IsNot Me AndAlso String.Equals(w._name, s, StringComparison.OrdinalIgnoreCase)) Then
                    Throw New COMException("Bir sayfanin adini baska bir sayfa ile ayni, 31 karakterden uzun ya da \ / ? * [ ] : iceren bir ad yapamazsiniz.")
                End If
                _name = s
            End Set
        End Property

        Public ReadOnly Property Shapes As Shapes
            Get
                Return _shapes
            End Get
        End Property

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return _pageSetup
            End Get
        End Property

        Public Sub [Select](Optional Replace As Object = Nothing)
            ' Replace is ignored and the selection goes back to A1 each time, whereas Excel keeps
            ' the selection each sheet last had.
            Book.App.ActiveWorkbook = Book
            Book.App.ActiveSheet = Me
            Book.App.SetSelection(Cells(1, 1))
        End Sub

        Public Function Cells(Optional RowIndex As Object = Nothing, Optional ColumnIndex As Object = Nothing) As Range
            If RowIndex Is Nothing Then Return New Range(Me, 1, 1, MaxRow, MaxCol)
            ' With only RowIndex given, the column becomes 0 here, while Excel counts Cells(n)
            ' along the rows from A1, so Cells(5) is E1.
            Dim r As Integer = CInt(RowIndex)
            Dim c As Integer = If(TypeOf ColumnIndex Is String, ColumnNumber(CStr(ColumnIndex)), CInt(ColumnIndex))
            Return New Range(Me, r, c, r, c)
        End Function

        Public Function Columns(Optional Index As Object = Nothing) As Range
            If Index Is Nothing Then Return New Range(Me, 1, 1, MaxRow, MaxCol)
            If TypeOf Index Is String Then
                Dim parts = CStr(Index).Split(":"c)
                Return New Range(Me, 1, ColumnNumber(parts(0)), MaxRow, ColumnNumber(parts(parts.Length - 1)))
            End If
            Return New Range(Me, 1, CInt(Index), MaxRow, CInt(Index))
        End Function

        Public Function Rows(Optional Index As Object = Nothing) As Range
            If Index Is Nothing Then Return New Range(Me, 1, 1, MaxRow, MaxCol)
            If TypeOf Index Is String Then
                Dim parts = CStr(Index).Split(":"c)
                Return New Range(Me, CInt(parts(0)), 1, CInt(parts(parts.Length - 1)), MaxCol)
            End If
            Return New Range(Me, CInt(Index), 1, CInt(Index), MaxCol)
        End Function

        ''' <summary>Range("A1:B2") or Range(first, last) over two ranges; the corners are put in order.</summary>
        Public Function Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Dim a As Range = If(TypeOf Cell1 Is Range, CType(Cell1, Range), Parse(CStr(Cell1)))
            If Cell2 Is Nothing Then Return a
            Dim b As Range = If(TypeOf Cell2 Is Range, CType(Cell2, Range), Parse(CStr(Cell2)))
            Return New Range(Me, Math.Min(a.R1, b.R1), Math.Min(a.C1, b.C1), Math.Max(a.R2, b.R2), Math.Max(a.C2, b.C2))
        End Function

        ''' <summary>Pastes what Range.Copy put aside at the selection's top-left cell.</summary>
        Public Sub Paste(Optional Destination As Object = Nothing, Optional Link As Object = Nothing)
            Dim block = Book.App.Clipboard
            If block Is Nothing Then Return
            Dim target As Range = If(Destination, Book.App.Selection)
            Dim r0 = target.R1, c0 = target.C1
            ClearBlock(r0, c0, r0 + block.Rows - 1, c0 + block.Cols - 1)
            For Each kv In block.Values
                SetValue(r0 + CInt(kv.Key >> 16), c0 + CInt(kv.Key And &HFFFF), kv.Value)
            Next
            For Each op In block.Ops
                Ops.Add(New FormatOp With {.R1 = r0 + op.R1, .C1 = c0 + op.C1, .R2 = r0 + op.R2, .C2 = c0 + op.C2, .Kind = op.Kind, .Value = op.Value})
            Next
            For Each m In block.Merges
                AddMerge(r0 + m(0), c0 + m(1), r0 + m(2), c0 + m(3))
            Next
        End Sub

        Friend Shared Function Key(r As Integer, c As Integer) As Long
            Return (CLng(r) << 16) Or c
        End Function

        Friend Function GetValue(r As Integer, c As Integer) As Object
            Dim v As Object = Nothing
            Values.TryGetValue(Key(r, c), v)
            Return v
        End Function

        Friend Sub SetValue(r As Integer, c As Integer, v As Object)
            If v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso CStr(v) = "") Then
                Values.Remove(Key(r, c))
            Else
                Values(Key(r, c)) = v
            End If
        End Sub

        Friend Function FormatAt(r As Integer, c As Integer, kind As String) As Object
            For i = Ops.Count - 1 To 0 Step -1
                If Ops(i).Kind = kind AndAlso Ops(i).Covers(r, c) Then Return Ops(i).Value
            Next
            Return Nothing
        End Function

        Friend Sub AddMerge(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer)
            ' An area that overlaps merged cells takes them in.
            Dim changed = True
            Do While changed
                changed = False
                For Each m In Merges.ToList()
                    If m(0) <= r2 AndAlso m(2) >= r1 AndAlso m(1) <= c2 AndAlso m(3) >= c1 Then
                        r1 = Math.Min(r1, m(0)) : c1 = Math.Min(c1, m(1)) : r2 = Math.Max(r2, m(2)) : c2 = Math.Max(c2, m(3))
                        Merges.Remove(m)
                        changed = True
                    End If
                Next
            Loop
            If r1 <> r2 OrElse c1 <> c2 Then Merges.Add({r1, c1, r2, c2})
        End Sub

        ''' <summary>Removes values, formats and merges in a block of cells.</summary>
        Friend Sub ClearBlock(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer)
            For Each k In Values.Keys.ToList()
                Dim r = CInt(k >> 16), c = CInt(k And &HFFFF)
                If r >= r1 AndAlso r <= r2 AndAlso c >= c1 AndAlso c <= c2 Then Values.Remove(k)
            Next
            Merges.RemoveAll(Function(m) m(0) >= r1 AndAlso m(2) <= r2 AndAlso m(1) >= c1 AndAlso m(3) <= c2)
            Ops.Add(New FormatOp With {.R1 = r1, .C1 = c1, .R2 = r2, .C2 = c2, .Kind = "Clear"})
        End Sub

        Friend Shared Function ColumnNumber(letters As String) As Integer
            Dim n As Integer = 0
            For Each ch In letters.Trim().ToUpperInvariant()
                If ch < "A"c OrElse ch > "Z"c Then Exit For
                n = n * 26 + (AscW(ch) - AscW("A"c) + 1)
            Next
            Return n
        End Function

        ''' <summary>"B3", "A6:G10", "B" (a column) or "5" (a row) as a Range.</summary>
        Friend Function Parse(address As String) As Range
            Dim parts = address.Replace("$", "").Split(":"c)
            Dim corners = parts.Select(Function(p) ParseCell(p.Trim())).ToList()
            Dim a = corners(0), b = corners(corners.Count - 1)
            Return New Range(Me, Math.Min(a(0), b(0)), Math.Min(a(1), b(1)), Math.Max(a(2), b(2)), Math.Max(a(3), b(3)))
        End Function

        Private Shared Function ParseCell(p As String) As Integer()
            Dim i = 0
            Do While i < p.Length AndAlso Char.IsLetter(p(i))
                i += 1
            Loop
            Dim letters = p.Substring(0, i), digits = p.Substring(i)
            If digits = "" Then
                Dim c = ColumnNumber(letters)
                Return {1, c, MaxRow, c}
            End If
            If letters = "" Then Return {CInt(digits), 1, CInt(digits), MaxCol}
            Dim col = ColumnNumber(letters), row = CInt(digits)
            Return {row, col, row, col}
        End Function

        ''' <summary>Writes the sheet into an .xlsx worksheet.</summary>
        Friend Sub WriteTo(ws As ExcelWorksheet)
            For Each kv In Values
                Dim cell = ws.Cells(CInt(kv.Key >> 16), CInt(kv.Key And &HFFFF))
                cell.Value = kv.Value
                If TypeOf kv.Value Is Date Then cell.Style.Numberformat.Format = "dd.mm.yyyy"
            Next
            Dim n = 0
            For Each pic In Pictures
                n += 1
                ' A picture with no resolution in its file would be measured as endlessly wide.
                Using ms As New MemoryStream(pic.Data), src = System.Drawing.Image.FromStream(ms), img As New System.Drawing.Bitmap(src)
                    img.SetResolution(96, 96)
                    Dim d = ws.Drawings.AddPicture("Resim" & n, img)
                    d.SetPosition(Px(pic.Top), Px(pic.Left))
                    d.SetSize(Px(pic.Width), Px(pic.Height))
                End Using
            Next
            ' Pictures go in before the formats: the file library measures columns for them.
            ' Formats on whole rows, columns or the whole sheet stop at the last cell in use.
            Dim lastRow = 1, lastCol = 1
            For Each k In Values.Keys
                lastRow = Math.Max(lastRow, CInt(k >> 16)) : lastCol = Math.Max(lastCol, CInt(k And &HFFFF))
            Next
            For Each o In Ops.Concat(Merges.Select(Function(m) New FormatOp With {.R1 = m(0), .C1 = m(1), .R2 = m(2), .C2 = m(3)}))
                If o.R2 < MaxRow Then lastRow = Math.Max(lastRow, o.R2)
                If o.C2 < MaxCol Then lastCol = Math.Max(lastCol, o.C2)
            Next
            For Each op In Ops
                XlsxFormat.Apply(ws, op, lastRow, lastCol)
            Next
            For Each m In Merges
                ws.Cells(m(0), m(1), m(2), m(3)).Merge = True
            Next
            XlsxFormat.Page(ws, _pageSetup)
        End Sub

        Private Shared Function Px(points As Double) As Integer
            Return CInt(Math.Max(0, points) * 96 / 72)
        End Function
    End Class

    Public Class PageSetup
        Public Property Orientation As Object = 1
        ''' <summary>
        ''' The margins stay Nothing until set, while Excel reports the sheet's current margins in
        ''' points.
        ''' </summary>
        Public Property LeftMargin As Object
        Public Property RightMargin As Object
        Public Property TopMargin As Object
        Public Property BottomMargin As Object
        Public Property Zoom As Object = 100
        Public Property FitToPagesWide As Object = 1
        Public Property FitToPagesTall As Object = 1
    End Class

    Friend Class Picture
        Public Data As Byte()
        Public Left, Top, Width, Height As Double
    End Class

    Public Class Shapes
        Private ReadOnly _sheet As Worksheet

        Friend Sub New(sheet As Worksheet)
            _sheet = sheet
        End Sub

        ''' <summary>Reads the picture file now, as Excel does; sizes and places are in points.</summary>
        Public Function AddPicture(Filename As Object, LinkToFile As Object, SaveWithDocument As Object,
                                   Left As Object, Top As Object, Optional Width As Object = -1, Optional Height As Object = -1) As Object
            ' LinkToFile and SaveWithDocument are ignored, so the picture is always embedded. The
            ' stub returns its own Picture record, not a Shape as Excel does.
            Dim data = File.ReadAllBytes(Workbooks.HostPath(CStr(Filename)))
            Dim pic As New Picture With {.Data = data, .Left = CDbl(Left), .Top = CDbl(Top), .Width = CDbl(Width), .Height = CDbl(Height)}
            If pic.Width < 0 OrElse pic.Height < 0 Then
                Using ms As New MemoryStream(data), img = System.Drawing.Image.FromStream(ms)
                    If pic.Width < 0 Then pic.Width = img.Width * 72 / 96
                    If pic.Height < 0 Then pic.Height = img.Height * 72 / 96
                End Using
            End If
            _sheet.Pictures.Add(pic)
            Return pic
        End Function
    End Class

    Public Class Range
        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly R1, C1, R2, C2 As Integer

        Friend Sub New(sheet As Worksheet, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer)
            Me.Sheet = sheet
            Me.R1 = r1 : Me.C1 = c1 : Me.R2 = r2 : Me.C2 = c2
        End Sub

        ''' <summary>The top-left cell's value; setting it fills every cell of the range.</summary>
        Public Property Value As Object
            Get
                ' Excel returns a two-dimensional array for a range of several cells. The stub
                ' gives only one value.
                Return Sheet.GetValue(R1, C1)
            End Get
            Set(v As Object)
                For r = R1 To R2
                    For c = C1 To C2
                        Sheet.SetValue(r, c, v)
                    Next
                Next
            End Set
        End Property

        Friend Function GetFormat(kind As String) As Object
            Return Sheet.FormatAt(R1, C1, kind)
        End Function

        Friend Sub SetFormat(kind As String, v As Object)
            Sheet.Ops.Add(New FormatOp With {.R1 = R1, .C1 = C1, .R2 = R2, .C2 = C2, .Kind = kind, .Value = v})
        End Sub

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return New Borders(Me)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(Me)
            End Get
        End Property

        Public Property HorizontalAlignment As Object
            Get
                Return GetFormat("HorizontalAlignment")
            End Get
            Set(v As Object)
                SetFormat("HorizontalAlignment", v)
            End Set
        End Property

        Public Property VerticalAlignment As Object
            Get
                Return GetFormat("VerticalAlignment")
            End Get
            Set(v As Object)
                SetFormat("VerticalAlignment", v)
            End Set
        End Property

        Public Property WrapText As Object
            Get
                Return GetFormat("WrapText")
            End Get
            Set(v As Object)
                SetFormat("WrapText", v)
            End Set
        End Property

        Public Property NumberFormat As Object
            Get
                Return GetFormat("NumberFormat")
            End Get
            Set(v As Object)
                SetFormat("NumberFormat", v)
            End Set
        End Property

        Public Property Orientation As Object
            Get
                Return GetFormat("Orientation")
            End Get
            Set(v As Object)
                SetFormat("Orientation", v)
            End Set
        End Property

        Public Property ColumnWidth As Object
            Get
                Return GetFormat("ColumnWidth")
            End Get
            Set(v As Object)
                SetFormat("ColumnWidth", v)
            End Set
        End Property

        Public Property RowHeight As Object
            Get
                Return GetFormat("RowHeight")
            End Get
            Set(v As Object)
                SetFormat("RowHeight", v)
            End Set
        End Property

        ''' <summary>-4135 (xlPageBreakManual) puts a page break above the range's first row.</summary>
        Public Property PageBreak As Object
            Get
                Return GetFormat("PageBreak")
            End Get
            Set(v As Object)
                SetFormat("PageBreak", v)
            End Set
        End Property

        Public Sub [Select]()
            Sheet.Select()
            Sheet.Book.App.SetSelection(Me)
        End Sub

        Public Sub Merge(Optional Across As Object = Nothing)
            ' Across is ignored here. Excel merges each row of the range separately when it is
            ' True.
            Sheet.AddMerge(R1, C1, R2, C2)
        End Sub

        Public Sub AutoFit()
            SetFormat("AutoFit", True)
        End Sub

        Public Sub BorderAround(Optional LineStyle As Object = Nothing, Optional Weight As Object = Nothing,
                                Optional ColorIndex As Object = Nothing, Optional Color As Object = Nothing)
            ' Only Weight is kept. LineStyle, ColorIndex and Color are dropped, whereas Excel
            ' applies them to the outline.
            SetFormat("BorderAround", Weight)
        End Sub

        ''' <summary>Puts the range's values, formats and merges aside for Worksheet.Paste.</summary>
        Public Sub Copy(Optional Destination As Object = Nothing)
            Dim block As New CopiedBlock With {.Rows = R2 - R1 + 1, .Cols = C2 - C1 + 1}
            For Each kv In Sheet.Values
                Dim r = CInt(kv.Key >> 16), c = CInt(kv.Key And &HFFFF)
                If r >= R1 AndAlso r <= R2 AndAlso c >= C1 AndAlso c <= C2 Then block.Values(Worksheet.Key(r - R1, c - C1)) = kv.Value
            Next
            For Each op In Sheet.Ops
                Dim a1 = Math.Max(op.R1, R1), b1 = Math.Max(op.C1, C1), a2 = Math.Min(op.R2, R2), b2 = Math.Min(op.C2, C2)
                If a1 <= a2 AndAlso b1 <= b2 Then
                    block.Ops.Add(New FormatOp With {.R1 = a1 - R1, .C1 = b1 - C1, .R2 = a2 - R1, .C2 = b2 - C1, .Kind = op.Kind, .Value = op.Value})
                End If
            Next
            For Each m In Sheet.Merges
                If m(0) >= R1 AndAlso m(2) <= R2 AndAlso m(1) >= C1 AndAlso m(3) <= C2 Then
                    block.Merges.Add({m(0) - R1, m(1) - C1, m(2) - R1, m(3) - C1})
                End If
            Next
            If Destination IsNot Nothing Then
                Dim keep = Sheet.Book.App.Clipboard
                Sheet.Book.App.Clipboard = block
                CType(Destination, Range).Sheet.Paste(Destination)
                Sheet.Book.App.Clipboard = keep
            Else
                Sheet.Book.App.Clipboard = block
            End If
        End Sub

        Public Sub Clear()
            Sheet.ClearBlock(R1, C1, R2, C2)
        End Sub
    End Class

    Public Class Font
        Private ReadOnly _range As Range

        Friend Sub New(range As Range)
            _range = range
        End Sub

        Public Property Bold As Object
            Get
                Return _range.GetFormat("Bold")
            End Get
            Set(v As Object)
                _range.SetFormat("Bold", v)
            End Set
        End Property

        Public Property Size As Object
            Get
                Return _range.GetFormat("Size")
            End Get
            Set(v As Object)
                _range.SetFormat("Size", v)
            End Set
        End Property

        Public Property Underline As Object
            Get
                Return _range.GetFormat("Underline")
            End Get
            Set(v As Object)
                _range.SetFormat("Underline", v)
            End Set
        End Property

        Public Property Color As Object
            Get
                Return _range.GetFormat("FontColor")
            End Get
            Set(v As Object)
                _range.SetFormat("FontColor", v)
            End Set
        End Property
    End Class

    Public Class Borders
        Private ReadOnly _range As Range

        Friend Sub New(range As Range)
            _range = range
        End Sub

        ''' <summary>Setting a colour draws thin borders round every cell of the range in that colour.</summary>
        Public Property Color As Object
            Get
                Return _range.GetFormat("Borders")
            End Get
            Set(v As Object)
                _range.SetFormat("Borders", v)
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly _range As Range

        Friend Sub New(range As Range)
            _range = range
        End Sub

        Public Property Color As Object
            Get
                Return _range.GetFormat("Interior")
            End Get
            Set(v As Object)
                _range.SetFormat("Interior", v)
            End Set
        End Property
    End Class

    ''' <summary>Turns the recorded formats into the .xlsx file's styles.</summary>
    Friend Module XlsxFormat
        ''' <summary>An Excel colour: a System.Drawing.Color, or a number in Excel's &amp;HBBGGRR order.</summary>
        Function ToColor(v As Object) As System.Drawing.Color
            If TypeOf v Is System.Drawing.Color Then Return CType(v, System.Drawing.Color)
            Dim n As Long = CLng(v)
            Return System.Drawing.Color.FromArgb(CInt(n And &HFF), CInt((n >> 8) And &HFF), CInt((n >> 16) And &HFF))
        End Function

        Sub Apply(ws As ExcelWorksheet, op As FormatOp, lastRow As Integer, lastCol As Integer)
            Dim r2 = If(op.R2 = Worksheet.MaxRow, Math.Max(op.R1, lastRow), op.R2)
            Dim c2 = If(op.C2 = Worksheet.MaxCol, Math.Max(op.C1, lastCol), op.C2)
            Dim whole = op.R1 = 1 AndAlso op.R2 = Worksheet.MaxRow
            Select Case op.Kind
                Case "ColumnWidth"
                    For c = op.C1 To c2
                        ws.Column(c).Width = CDbl(op.Value)
                    Next
                    Return
                Case "RowHeight"
                    For r = op.R1 To r2
                        ws.Row(r).Height = CDbl(op.Value)
                    Next
                    Return
                Case "PageBreak"
                    If CInt(op.Value) = -4135 AndAlso op.R1 > 1 Then ws.Row(op.R1 - 1).PageBreak = True
                    Return
                Case "AutoFit"
                    ' Only ranges spanning whole columns are fitted, and only their widths.
                    ' Excel's Rows(...).AutoFit fits row heights, which this stub skips.
                    If whole Then
                        For c = op.C1 To c2
                            ws.Column(c).AutoFit()
                        Next
                    End If
                    Return
            End Select
            Dim cells = ws.Cells(op.R1, op.C1, r2, c2)
            Dim st = cells.Style
            Select Case op.Kind
                Case "Clear"
                    cells.StyleID = 0
                Case "Bold"
                    st.Font.Bold = CBool(op.Value)
                Case "Size"
                    st.Font.Size = CSng(op.Value)
                Case "Underline"
                    st.Font.UnderLine = CBool(op.Value)
                Case "FontColor"
                    st.Font.Color.SetColor(ToColor(op.Value))
                Case "Interior"
                    st.Fill.PatternType = Style.ExcelFillStyle.Solid
                    st.Fill.BackgroundColor.SetColor(ToColor(op.Value))
                Case "Borders"
                    For Each b In {st.Border.Top, st.Border.Bottom, st.Border.Left, st.Border.Right}
                        b.Style = Style.ExcelBorderStyle.Thin
                        b.Color.SetColor(ToColor(op.Value))
                    Next
                Case "BorderAround"
                    cells.Style.Border.BorderAround(If(op.Value IsNot Nothing AndAlso CInt(op.Value) >= 3, Style.ExcelBorderStyle.Medium, Style.ExcelBorderStyle.Thin))
                Case "HorizontalAlignment"
                    Select Case CInt(op.Value)
                        Case 2, -4131 : st.HorizontalAlignment = Style.ExcelHorizontalAlignment.Left
                        Case 3, -4108 : st.HorizontalAlignment = Style.ExcelHorizontalAlignment.Center
                        Case 4, -4152 : st.HorizontalAlignment = Style.ExcelHorizontalAlignment.Right
                        Case Else : st.HorizontalAlignment = Style.ExcelHorizontalAlignment.General
                    End Select
                Case "VerticalAlignment"
                    Select Case CInt(op.Value)
                        Case 1, -4160 : st.VerticalAlignment = Style.ExcelVerticalAlignment.Top
                        Case 2, -4108 : st.VerticalAlignment = Style.ExcelVerticalAlignment.Center
                        Case Else : st.VerticalAlignment = Style.ExcelVerticalAlignment.Bottom
                    End Select
                Case "WrapText"
                    st.WrapText = CBool(op.Value)
                Case "NumberFormat"
                    st.Numberformat.Format = CStr(op.Value)
                Case "Orientation"
                    st.TextRotation = CInt(op.Value)
            End Select
        End Sub

        Sub Page(ws As ExcelWorksheet, ps As PageSetup)
            Dim p = ws.PrinterSettings
            If CInt(ps.Orientation) = 2 Then p.Orientation = eOrientation.Landscape
            ' Excel's margins are in points, the file's in inches.
            If ps.LeftMargin IsNot Nothing Then p.LeftMargin = CDec(ps.LeftMargin) / 72D
            If ps.RightMargin IsNot Nothing Then p.RightMargin = CDec(ps.RightMargin) / 72D
            If ps.TopMargin IsNot Nothing Then p.TopMargin = CDec(ps.TopMargin) / 72D
            If ps.BottomMargin IsNot Nothing Then p.BottomMargin = CDec(ps.BottomMargin) / 72D
            If TypeOf ps.Zoom Is Boolean AndAlso Not CBool(ps.Zoom) Then
                p.FitToPage = True
                p.FitToWidth = If(TypeOf ps.FitToPagesWide Is Boolean, 0, CInt(ps.FitToPagesWide))
                p.FitToHeight = If(TypeOf ps.FitToPagesTall Is Boolean, 0, CInt(ps.FitToPagesTall))
            ElseIf ps.Zoom IsNot Nothing Then
                p.Scale = CInt(ps.Zoom)
            End If
        End Sub
    End Module
End Namespace
