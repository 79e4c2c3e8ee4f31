' Stands in for Microsoft Word ("Word.Application"), which the program starts with CreateObject and drives through
' late-bound calls. It holds the document the program types (paragraphs, tables, pictures, breaks) and, when the
' program shows Word (Visible = True), saves it as an .rtf file (BelgeN.rtf in the working directory), which Word
' and other word processors open.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Word

    ''' <summary>
    ''' Builds a document in memory from late-bound Word calls and writes it out as RTF.
    ''' Documents.Add makes a Document and points the application's Selection at it. Typing, breaks,
    ''' lines, pictures and tables each append a Block at the document's end, and table cells keep
    ''' their own Range. Rtf.Write turns the blocks into RTF when Visible is set True.
    ''' </summary>
    <ProgId("Word.Application")>
    Public Class Application
        Private ReadOnly _documents As Documents
        Private _visible As Boolean
        Private _selection As Selection

        Public Sub New()
            _documents = New Documents(Me)
        End Sub

        Public Property Caption As Object = "Microsoft Word"

        Public ReadOnly Property Documents As Documents
            Get
                Return _documents
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return _selection
            End Get
        End Property

        Friend Sub SetActive(doc As Document)
            _selection = New Selection(doc)
        End Sub

        ''' <summary>Showing Word is where the program is done with the document: every open document is saved then.</summary>
        Public Property Visible As Object
            Get
                Return _visible
            End Get
            Set(value As Object)
                ' Word only shows its window, but here each time Visible is set True every
                ' document is saved, and later saves rewrite the same file.
                _visible = CBool(value)
                If _visible Then
                    For Each d In _documents.List
                        d.Save()
                    Next
                End If
            End Set
        End Property
    End Class

    Public Class Documents
        Private ReadOnly _app As Application
        Friend ReadOnly List As New List(Of Document)

        Friend Sub New(app As Application)
            _app = app
        End Sub

        ''' <summary>
        ''' Template is ignored, unlike Word, which bases the new document on it.
        ''' </summary>
        Public Function Add(Optional Template As Object = Nothing) As Document
            Dim d As New Document()
            List.Add(d)
            _app.SetActive(d)
            Return d
        End Function
    End Class

    ''' <summary>Character formatting, applied to what is typed after it is set or to a cell's text.</summary>
    Public Class Font
        Public Property Size As Object = 11
        Public Property Bold As Object = False
        Public Property Underline As Object = False

        Friend Function Copy() As Font
            Return CType(MemberwiseClone(), Font)
        End Function
    End Class

    Public Class Paragraphs
        ''' <summary>0 left, 1 centre, 2 right, 3 justified.</summary>
        Public Property Alignment As Object = 0
        Public Property SpaceAfter As Object = 8
    End Class

    Friend Class Run
        Public Text As String
        Public Font As Font
    End Class

    ''' <summary>A piece of the document: a paragraph, a table, a page break or a horizontal line.</summary>
    Friend Class Block
        Public Kind As String
        Public Runs As New List(Of Run)
        Public Alignment As Object = 0
        Public Table As Table
        Public Shape As InlineShape
        Public SpaceAfter As Object
    End Class

    Public Class Document
        Friend ReadOnly Blocks As New List(Of Block)
        Private ReadOnly _tables As New Tables(Me)
        Friend SpaceAfter As Object = 8
        Private _path As String

        Friend Sub New()
            Blocks.Add(New Block With {.Kind = "P"})
        End Sub

        Public ReadOnly Property Tables As Tables
            Get
                Return _tables
            End Get
        End Property

        ''' <summary>
        ''' This is Nothing until the first save, unlike Word, which gives an unsaved document's
        ''' name.
        ''' </summary>
        Public ReadOnly Property FullName As String
            Get
                Return _path
            End Get
        End Property

        ''' <summary>The paragraph being typed at the end of the document.</summary>
        Friend Function Current() As Block
            If Blocks(Blocks.Count - 1).Kind <> "P" Then Blocks.Add(New Block With {.Kind = "P"})
            Return Blocks(Blocks.Count - 1)
        End Function

        Friend Sub Save()
            If _path Is Nothing Then
                Dim n As Integer = 1
                Do While File.Exists(Path.Combine(Environment.CurrentDirectory, "Belge" & n & ".rtf"))
                    n += 1
                Loop
                _path = Path.Combine(Environment.CurrentDirectory, "Belge" & n & ".rtf")
            End If
            File.WriteAllText(_path, Rtf.Write(Me), Encoding.ASCII)
        End Sub
    End Class

    Public Class Tables
        Private ReadOnly _doc As Document

        Friend Sub New(doc As Document)
            _doc = doc
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Table
            Get
                ' Past the last table, ElementAt throws ArgumentOutOfRangeException, where Word
                ' raises a COMException.
                Return _doc.Blocks.Where(Function(b) b.Kind = "T").ElementAt(CInt(Index) - 1).Table
            End Get
        End Property

        ''' <summary>A table of empty cells at the end of the document, where the program's selection stands.</summary>
        Public Function Add(Range As Object, NumRows As Object, NumColumns As Object,
                            Optional DefaultTableBehavior As Object = Nothing, Optional AutoFitBehavior As Object = Nothing) As Table
            ' Range and both behaviours are ignored: the table always goes at the end of the
            ' document, unlike Word, which puts it at Range.
            Dim t As New Table(CInt(NumRows), CInt(NumColumns))
            _doc.Blocks.Add(New Block With {.Kind = "T", .Table = t})
            Return t
        End Function
    End Class

    Public Class Table
        Friend ReadOnly RowList As New List(Of Row)
        Friend ReadOnly Columns As Integer

        Friend Sub New(rows As Integer, cols As Integer)
            Columns = cols
            For r = 1 To rows
                Dim row As New Row(Me)
                For c = 1 To cols
                    row.Cells.Add(New Cell(row))
                Next
                RowList.Add(row)
            Next
        End Sub

        ''' <summary>Width in points.</summary>
        Public Property PreferredWidth As Object = 450

        Public Function Rows(Index As Object) As Row
            Return RowList(CInt(Index) - 1)
        End Function

        ''' <summary>The cell at a row and column, counting cells as they stand after merges; Word fails past the end.</summary>
        Public Function Cell(Row As Object, Column As Object) As Cell
            Dim r As Integer = CInt(Row), c As Integer = CInt(Column)
            If r < 1 OrElse r > RowList.Count OrElse c < 1 OrElse c > RowList(r - 1).Cells.Count Then
                Throw New COMException("Istenen koleksiyon uyesi yok.")
            End If
            Return RowList(r - 1).Cells(c - 1)
        End Function
    End Class

    Public Class Row
        Friend ReadOnly Table As Table
        Friend ReadOnly Cells As New List(Of Cell)

        Friend Sub New(table As Table)
            Me.Table = table
        End Sub

        ''' <summary>Height in points (0: as the text needs).</summary>
        Public Property Height As Object = 0
    End Class

    Public Class Cell
        Friend ReadOnly Row As Row
        Friend Span As Integer = 1
        Private ReadOnly _range As New Range()

        Friend Sub New(row As Row)
            Me.Row = row
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return _range
            End Get
        End Property

        ''' <summary>Joins this cell with the cells up to MergeTo in the same row; the texts are kept, one per paragraph.</summary>
        Public Sub Merge(MergeTo As Object)
            Dim other = CType(MergeTo, Cell)
            ' Only cells to the right in the same row are joined: a MergeTo to the left or in
            ' another row changes nothing, unlike Word, which merges the rectangle between the two
            ' cells.
            Dim a = Row.Cells.IndexOf(Me), b = Row.Cells.IndexOf(other)
            For i = b To a + 1 Step -1
                Dim c = Row.Cells(i)
                Span += c.Span
                If c._range.TextValue <> "" Then
                    _range.TextValue = If(_range.TextValue = "", c._range.TextValue, _range.TextValue & vbCr & c._range.TextValue)
                End If
                Row.Cells.RemoveAt(i)
            Next
        End Sub
    End Class

    Public Class Shading
        ''' <summary>A Word colour index (1 black ... 16 grey 25%).</summary>
        Public Property BackgroundPatternColorIndex As Object = 0
    End Class

    Public Class InlineShape
        Friend Data As Byte()
        Public Property Width As Object
        Public Property Height As Object
    End Class

    Public Class InlineShapes
        Friend ReadOnly List As New List(Of InlineShape)
        Private ReadOnly _doc As Document

        Friend Sub New(doc As Document)
            _doc = doc
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As InlineShape
            Get
                Return List(CInt(Index) - 1)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        ''' <summary>Reads the picture file now, as Word does; its size starts as the picture's own, in points.</summary>
        Public Function AddPicture(FileName As Object, Optional LinkToFile As Object = Nothing, Optional SaveWithDocument As Object = Nothing,
                                   Optional Range As Object = Nothing) As InlineShape
            ' LinkToFile, SaveWithDocument and Range are ignored: the picture is always embedded,
            ' and one added through the selection goes at the document's end.
            Dim data = File.ReadAllBytes(CStr(FileName).Replace("\"c, Path.DirectorySeparatorChar))
            Dim png As Byte()
            Dim s As New InlineShape()
            Using ms As New MemoryStream(data), img = System.Drawing.Image.FromStream(ms), outp As New MemoryStream()
                img.Save(outp, System.Drawing.Imaging.ImageFormat.Png)
                png = outp.ToArray()
                s.Width = img.Width * 0.75
                s.Height = img.Height * 0.75
            End Using
            s.Data = png
            List.Add(s)
            If _doc IsNot Nothing Then
                _doc.Blocks.Add(New Block With {.Kind = "I", .Shape = s})
            End If
            Return s
        End Function

        ''' <summary>A horizontal line across the page at the selection.</summary>
        Public Function AddHorizontalLineStandard(Optional Range As Object = Nothing) As InlineShape
            ' Range is ignored: the line always goes at the end, and the returned shape has no
            ' size.
            _doc.Blocks.Add(New Block With {.Kind = "L"})
            Dim s As New InlineShape()
            List.Add(s)
            Return s
        End Function
    End Class

    ''' <summary>A cell's content: text with one font, alignment and shading.</summary>
    Public Class Range
        Friend TextValue As String = ""
        Private ReadOnly _font As New Font()
        Private ReadOnly _paragraphs As New Paragraphs()
        Private ReadOnly _shading As New Shading()
        Private ReadOnly _shapes As New InlineShapes(Nothing)

        Public Property Text As Object
            Get
                Return TextValue & vbCr
            End Get
            Set(value As Object)
                TextValue = CStr(value)
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return _font
            End Get
        End Property

        Public ReadOnly Property Paragraphs As Paragraphs
            Get
                Return _paragraphs
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return _shading
            End Get
        End Property

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return _shapes
            End Get
        End Property
    End Class

    ''' <summary>The insertion point, at the end of the document: what is typed goes there with the current font.</summary>
    Public Class Selection
        Private ReadOnly _doc As Document
        Private _font As New Font()
        Private ReadOnly _paragraphs As SelectionParagraphs
        Private ReadOnly _shapes As InlineShapes
        Friend Whole As Boolean

        Friend Sub New(doc As Document)
            _doc = doc
            _paragraphs = New SelectionParagraphs(Me)
            _shapes = New InlineShapes(doc)
        End Sub

        Friend ReadOnly Property Doc As Document
            Get
                Return _doc
            End Get
        End Property

        Public ReadOnly Property Font As Font
            Get
                ' A font object of its own for what follows, so that text already typed keeps its look.
                _font = _font.Copy()
                Return _font
            End Get
        End Property

        Public ReadOnly Property Paragraphs As SelectionParagraphs
            Get
                Return _paragraphs
            End Get
        End Property

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return _shapes
            End Get
        End Property

        Public Function Range() As Range
            ' Each call gives a new Range tied to nothing, unlike Word's Selection.Range, so
            ' nothing set on it reaches the document.
            Return New Range()
        End Function

        ''' <summary>Types text; each vbCr ends a paragraph.</summary>
        Public Sub TypeText(Text As Object)
            Whole = False
            Dim parts = CStr(Text).Replace(vbCrLf, vbCr).Replace(vbLf, vbCr).Split(CChar(vbCr))
            For i = 0 To parts.Length - 1
                If i > 0 Then TypeParagraph()
                If parts(i) <> "" Then _doc.Current().Runs.Add(New Run With {.Text = parts(i), .Font = _font})
            Next
        End Sub

        Public Sub TypeParagraph()
            Dim align = _doc.Current().Alignment
            _doc.Blocks.Add(New Block With {.Kind = "P", .Alignment = align})
        End Sub

        ''' <summary>6 (wdStory): to the end of the document.</summary>
        Public Function EndKey(Optional Unit As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            ' Neither EndKey nor HomeKey moves anything, so later typing still goes at the end;
            ' Word moves the insertion point and returns how far it moved, where these always
            ' return 0.
            Whole = False
            Return 0
        End Function

        Public Function HomeKey(Optional Unit As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            Whole = False
            Return 0
        End Function

        ''' <summary>Selects the whole document; what is set on the paragraphs next holds for all of them.</summary>
        Public Sub WholeStory()
            Whole = True
        End Sub

        ''' <summary>7 (wdPageBreak, the default): a page break.</summary>
        Public Sub InsertBreak(Optional Type As Object = 7)
            ' Type is ignored: every call adds a page break, where Word inserts the kind of break
            ' that Type names.
            _doc.Blocks.Add(New Block With {.Kind = "B"})
        End Sub

        ''' <summary>Pastes the clipboard's text; RTF is read as a rich text box reads it.</summary>
        Public Sub Paste()
            Dim text As String = ""
            ' Only the text is pasted, in the current font; Word would also paste the clipboard's
            ' formatting, tables and pictures.
            If System.Windows.Forms.Clipboard.ContainsText(System.Windows.Forms.TextDataFormat.Rtf) Then
                Dim rtf = System.Windows.Forms.Clipboard.GetText(System.Windows.Forms.TextDataFormat.Rtf)
                If rtf.TrimStart().StartsWith("{\rtf") Then
                    Using box As New System.Windows.Forms.RichTextBox()
                        box.Rtf = rtf
                        text = box.Text
                    End Using
                Else
                    text = rtf
                End If
            ElseIf System.Windows.Forms.Clipboard.ContainsText() Then
                text = System.Windows.Forms.Clipboard.GetText()
            End If
            TypeText(text)
        End Sub
    End Class

    Public Class SelectionParagraphs
        Private ReadOnly _sel As Selection

        Friend Sub New(sel As Selection)
            _sel = sel
        End Sub

        ''' <summary>0 left, 1 centre, 2 right, 3 justified: the paragraph being typed.</summary>
        Public Property Alignment As Object
            Get
                Return _sel.Doc.Current().Alignment
            End Get
            Set(value As Object)
                _sel.Doc.Current().Alignment = value
            End Set
        End Property

        ''' <summary>Space after, in points: for every paragraph after WholeStory, else for the one being typed.</summary>
        Public Property SpaceAfter As Object
            Get
                Return If(_sel.Doc.Current().SpaceAfter, _sel.Doc.SpaceAfter)
            End Get
            Set(value As Object)
                If _sel.Whole Then
                    _sel.Doc.SpaceAfter = value
                    For Each b In _sel.Doc.Blocks
                        b.SpaceAfter = Nothing
                    Next
                Else
                    _sel.Doc.Current().SpaceAfter = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>Writes a document as RTF.</summary>
    Friend Module Rtf
        ' Word's colour indexes 1 to 16, in the colour table's order.
        Private ReadOnly Colours As Integer()() = {
            ({0, 0, 0}), ({0, 0, 255}), ({0, 255, 255}), ({0, 255, 0}), ({255, 0, 255}), ({255, 0, 0}), ({255, 255, 0}), ({255, 255, 255}),
            ({0, 0, 128}), ({0, 128, 128}), ({0, 128, 0}), ({128, 0, 128}), ({128, 0, 0}), ({128, 128, 0}), ({128, 128, 128}), ({192, 192, 192})}

        Function Write(doc As Document) As String
            Dim sb As New StringBuilder()
            sb.Append("{\rtf1\ansi\ansicpg1254\deff0{\fonttbl{\f0\fswiss Calibri;}}{\colortbl;")
            For Each c In Colours
                sb.Append("\red" & c(0) & "\green" & c(1) & "\blue" & c(2) & ";")
            Next
            sb.Append("}" & vbCrLf)
            For Each b In doc.Blocks
                Dim sa = "\sa" & CInt(CDbl(If(b.SpaceAfter, doc.SpaceAfter)) * 20)
                Select Case b.Kind
                    Case "P"
                        sb.Append("\pard" & Align(b.Alignment) & sa & " ")
                        For Each r In b.Runs
                            sb.Append(Runs(r.Text, r.Font))
                        Next
                        sb.Append("\par" & vbCrLf)
                    Case "B"
                        sb.Append("\page" & vbCrLf)
                    Case "L"
                        sb.Append("\pard\brdrb\brdrs\brdrw10\brsp20\par" & vbCrLf)
                    Case "I"
                        sb.Append("\pard" & sa & " " & Picture(b.Shape) & "\par" & vbCrLf)
                    Case "T"
                        WriteTable(sb, b.Table)
                        sb.Append("\pard\par" & vbCrLf)
                End Select
            Next
            sb.Append("}")
            Return sb.ToString()
        End Function

        Private Sub WriteTable(sb As StringBuilder, t As Table)
            Dim unit = CInt(CDbl(t.PreferredWidth) * 20 / t.Columns)
            For Each row In t.RowList
                sb.Append("\trowd\trgaph108")
                If CDbl(row.Height) > 0 Then sb.Append("\trrh" & CInt(CDbl(row.Height) * 20))
                Dim x = 0
                For Each c In row.Cells
                    x += unit * c.Span
                    Dim idx = CInt(c.Range.Shading.BackgroundPatternColorIndex)
                    If idx >= 1 AndAlso idx <= Colours.Length Then sb.Append("\clcbpat" & idx)
                    sb.Append("\clbrdrt\brdrs\clbrdrl\brdrs\clbrdrb\brdrs\clbrdrr\brdrs\cellx" & x)
                Next
                sb.Append(vbCrLf)
                For Each c In row.Cells
                    sb.Append("\pard\intbl" & Align(c.Range.Paragraphs.Alignment) & " ")
                    Dim lines = c.Range.TextValue.Replace(vbCrLf, vbCr).Split(CChar(vbCr))
                    For i = 0 To lines.Length - 1
                        If i > 0 Then sb.Append("\par ")
                        sb.Append(Runs(lines(i), c.Range.Font))
                    Next
                    For Each s In c.Range.InlineShapes.List
                        sb.Append(Picture(s))
                    Next
                    sb.Append("\cell" & vbCrLf)
                Next
                sb.Append("\row" & vbCrLf)
            Next
        End Sub

        Private Function Align(a As Object) As String
            Select Case CInt(a)
                Case 1 : Return "\qc"
                Case 2 : Return "\qr"
                Case 3 : Return "\qj"
            End Select
            Return "\ql"
        End Function

        Private Function Runs(text As String, f As Font) As String
            Return "{\fs" & CInt(CDbl(f.Size) * 2) & If(CBool(f.Bold), "\b", "") & If(CBool(f.Underline), "\ul", "") & " " & Escape(text) & "}"
        End Function

        Private Function Picture(s As InlineShape) As String
            If s.Data Is Nothing Then Return ""
            Dim sb As New StringBuilder("{\pict\pngblip\picwgoal" & CInt(CDbl(s.Width) * 20) & "\pichgoal" & CInt(CDbl(s.Height) * 20) & " ")
            For Each b In s.Data
                sb.Append(b.ToString("x2"))
            Next
            sb.Append("}")
            Return sb.ToString()
        End Function

        ''' <summary>RTF text: \ { } escaped, tabs as \tab, other than ASCII as \uN?.</summary>
        Function Escape(text As String) As String
            Dim sb As New StringBuilder()
            For Each ch In text
                Select Case ch
                    Case "\"c, "{"c, "}"c : sb.Append("\" & ch)
                    Case ControlChars.Tab : sb.Append("\tab ")
                    Case Else
                        If AscW(ch) < 128 Then
                            sb.Append(ch)
                        Else
                            sb.Append("\u" & CShort(AscW(ch) - If(AscW(ch) > 32767, 65536, 0)) & "?")
                        End If
                End Select
            Next
            Return sb.ToString()
        End Function
    End Module
End Namespace
