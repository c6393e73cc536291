' Stand-in for Microsoft.Office.Interop.Excel. It is not Excel and does not talk to Excel: it keeps
' workbooks in memory and writes them as SpreadsheetML 2003 XML. Only the members LanneTia calls are
' here. Formatting that the written file does not carry (widths, alignment,
' merge, borders, colours, number formats, row heights, AutoFit) is accepted and has no effect.

Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlHAlign
        xlHAlignCenter = -4108
        xlHAlignRight = -4152
    End Enum

    Public Enum XlBorderWeight
        xlThick = 4
    End Enum

    Public Enum XlColorIndex
        xlColorIndexAutomatic = -4105
    End Enum

    Public Enum XlLineStyle
        xlDouble = -4119
    End Enum

    ''' <summary>
    ''' One Excel instance. Setting Visible to True writes every open workbook that has no file yet to
    ''' EXCEL_STANDIN_DIR (else the temp folder) as Book&lt;N&gt;-&lt;yyyyMMddHHmmssfff&gt;.xml.
    ''' </summary>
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

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                If Not value Then Return
                ' Unlike Excel, where Visible only shows or hides the window and writes nothing to
                ' disk, this stub writes here each workbook that has not been written yet.
                Dim xDir As String = Environment.GetEnvironmentVariable("EXCEL_STANDIN_DIR")
                If String.IsNullOrEmpty(xDir) Then xDir = Path.GetTempPath()
                Directory.CreateDirectory(xDir)
                For Each wb As Workbook In _workbooks.List
                    If Not wb.Saved Then
                        Dim xFile As String = Path.GetFullPath(Path.Combine(xDir, "Book" & wb.Number & "-" & DateTime.Now.ToString("yyyyMMddHHmmssfff", CultureInfo.InvariantCulture) & ".xml"))
                        wb.Write(xFile)
                        Console.WriteLine("Excel stand-in wrote " & xFile)
                    End If
                Next
            End Set
        End Property

        Public Property UserControl As Boolean

        Public Property DisplayAlerts As Boolean

        ''' <summary>A range on the active sheet of the active (last opened) workbook.</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Dim wb As Workbook = _workbooks.List(_workbooks.List.Count - 1)
                Return wb.Active.Range(Cell1, Cell2)
            End Get
        End Property

        ''' <summary>
        ''' Empty in this stub; Excel's Quit closes the application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Application As Application
        Friend ReadOnly List As New List(Of Workbook)
        Private _count As Integer

        Friend Sub New(ByVal app As Application)
            Application = app
        End Sub

        ''' <summary>A new workbook with Sheet1, Sheet2 and Sheet3; Sheet1 is active.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            ' Template is ignored in this stub; in Excel it names a file or sheet type that the
            ' new workbook is built from.
            _count += 1
            Dim wb As New Workbook(Me, _count)
            List.Add(wb)
            Return wb
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Owner As Workbooks
        Friend ReadOnly Number As Integer
        Friend ReadOnly SheetList As New List(Of Worksheet)
        Friend Active As Worksheet
        Friend Saved As Boolean
        Private _sheetCount As Integer

        Friend Sub New(ByVal books As Workbooks, ByVal xNumber As Integer)
            Owner = books
            Number = xNumber
            For i As Integer = 1 To 3
                SheetList.Add(NewSheet())
            Next
            Active = SheetList(0)
        End Sub

        Friend Function NewSheet() As Worksheet
            _sheetCount += 1
            Return New Worksheet(Me, "Sheet" & _sheetCount)
        End Function

        Public ReadOnly Property ActiveSheet As Object
            Get
                Return Active
            End Get
        End Property

        Public ReadOnly Property Sheets As Sheets
            Get
                Return New Sheets(Me)
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return New Sheets(Me)
            End Get
        End Property

        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
            ' SaveChanges and Filename are ignored here and nothing is written; in Excel,
            ' SaveChanges True saves the workbook (under Filename if given) before it closes.
            Owner.List.Remove(Me)
        End Sub

        ''' <summary>Writes the whole workbook as SpreadsheetML 2003 to xPath, as given.</summary>
        Friend Sub Write(ByVal xPath As String)
            Const SS As String = "urn:schemas-microsoft-com:office:spreadsheet"
            ' One style per distinct font setting (and one date format for Date values).
            Dim styles As New Dictionary(Of String, String)
            For Each ws As Worksheet In SheetList
                For Each c As Cell In ws.CellMap.Values
                    Dim k As String = c.StyleKey()
                    If k <> "" AndAlso Not styles.ContainsKey(k) Then styles.Add(k, "s" & (styles.Count + 21))
                Next
            Next

            Dim settings As New XmlWriterSettings()
            settings.Indent = True
            settings.Encoding = New UTF8Encoding(False)
            settings.NewLineHandling = NewLineHandling.Entitize
            Using w As XmlWriter = XmlWriter.Create(xPath, settings)
                w.WriteStartDocument()
                w.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                w.WriteStartElement("", "Workbook", SS)
                w.WriteAttributeString("xmlns", "ss", Nothing, SS)
                w.WriteStartElement("", "Styles", SS)
                w.WriteStartElement("", "Style", SS)
                w.WriteAttributeString("ss", "ID", SS, "Default")
                w.WriteAttributeString("ss", "Name", SS, "Normal")
                w.WriteEndElement()
                For Each kv As KeyValuePair(Of String, String) In styles
                    Dim p() As String = kv.Key.Split("|"c)
                    w.WriteStartElement("", "Style", SS)
                    w.WriteAttributeString("ss", "ID", SS, kv.Value)
                    If p(0) <> "" OrElse p(1) <> "" OrElse p(2) <> "" Then
                        w.WriteStartElement("", "Font", SS)
                        If p(0) <> "" Then w.WriteAttributeString("ss", "Bold", SS, "1")
                        If p(1) <> "" Then w.WriteAttributeString("ss", "Italic", SS, "1")
                        If p(2) <> "" Then w.WriteAttributeString("ss", "Size", SS, p(2))
                        w.WriteEndElement()
                    End If
                    If p(3) <> "" Then
                        w.WriteStartElement("", "NumberFormat", SS)
                        w.WriteAttributeString("ss", "Format", SS, "General Date")
                        w.WriteEndElement()
                    End If
                    w.WriteEndElement()
                Next
                w.WriteEndElement()

                For Each ws As Worksheet In SheetList
                    w.WriteStartElement("", "Worksheet", SS)
                    w.WriteAttributeString("ss", "Name", SS, ws.Name)
                    w.WriteStartElement("", "Table", SS)
                    Dim xRow As Integer = 0
                    Dim xCol As Integer = 0
                    For Each kv As KeyValuePair(Of Long, Cell) In ws.CellMap
                        Dim r As Integer = CInt(kv.Key \ Worksheet.KeyRow)
                        Dim col As Integer = CInt(kv.Key Mod Worksheet.KeyRow)
                        Dim c As Cell = kv.Value
                        If c.Value Is Nothing AndAlso c.StyleKey() = "" Then Continue For
                        If r <> xRow Then
                            If xRow <> 0 Then w.WriteEndElement()
                            w.WriteStartElement("", "Row", SS)
                            If r <> xRow + 1 Then w.WriteAttributeString("ss", "Index", SS, r.ToString(CultureInfo.InvariantCulture))
                            xRow = r
                            xCol = 0
                        End If
                        w.WriteStartElement("", "Cell", SS)
                        If col <> xCol + 1 Then w.WriteAttributeString("ss", "Index", SS, col.ToString(CultureInfo.InvariantCulture))
                        xCol = col
                        If c.StyleKey() <> "" Then w.WriteAttributeString("ss", "StyleID", SS, styles(c.StyleKey()))
                        If c.Formula IsNot Nothing Then
                            w.WriteAttributeString("ss", "Formula", SS, c.Formula)
                        ElseIf c.Value IsNot Nothing Then
                            Dim xType As String = "String"
                            Dim xText As String
                            Select Case Type.GetTypeCode(c.Value.GetType())
                                Case TypeCode.SByte, TypeCode.Byte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Decimal
                                    xType = "Number"
                                    xText = Convert.ToString(c.Value, CultureInfo.InvariantCulture)
                                Case TypeCode.Single, TypeCode.Double
                                    xType = "Number"
                                    xText = CDbl(c.Value).ToString("R", CultureInfo.InvariantCulture)
                                Case TypeCode.DateTime
                                    xType = "DateTime"
                                    xText = CDate(c.Value).ToString("yyyy-MM-ddTHH:mm:ss.fff", CultureInfo.InvariantCulture)
                                Case TypeCode.Boolean
                                    xType = "Boolean"
                                    xText = If(CBool(c.Value), "1", "0")
                                Case Else
                                    xText = c.Value.ToString()
                            End Select
                            w.WriteStartElement("", "Data", SS)
                            w.WriteAttributeString("ss", "Type", SS, xType)
                            w.WriteString(xText)
                            w.WriteEndElement()
                        End If
                        w.WriteEndElement()
                    Next
                    If xRow <> 0 Then w.WriteEndElement()
                    w.WriteEndElement()
                    w.WriteEndElement()
                Next
                w.WriteEndElement()
                w.WriteEndDocument()
            End Using
            Saved = True
        End Sub
    End Class

    ''' <summary>The sheets of a workbook, in tab order (Workbook.Sheets and Workbook.Worksheets).</summary>
    Public Class Sheets
        Private ReadOnly _book As Workbook

        Friend Sub New(ByVal book As Workbook)
            _book = book
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _book.SheetList.Count
            End Get
        End Property

        ''' <summary>A sheet by its 1-based number or by name (case-insensitive).</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Object
            Get
                If TypeOf Index Is Integer Then Return _book.SheetList(CInt(Index) - 1)
                For Each ws As Worksheet In _book.SheetList
                    If String.Equals(ws.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return ws
                Next
                Throw New COMException("Invalid index.", &H8002000B)
            End Get
        End Property

        ''' <summary>Inserts a new sheet after the given one, else before the active one, and makes it active.</summary>
        Public Function Add(Optional ByVal After As Object = Nothing) As Object
            Dim ws As Worksheet = _book.NewSheet()
            _book.SheetList.Insert(If(After Is Nothing, _book.SheetList.IndexOf(_book.Active), _book.SheetList.IndexOf(CType(After, Worksheet)) + 1), ws)
            _book.Active = ws
            Return ws
        End Function
    End Class

    Public Class Worksheet
        Friend Const MaxRow As Integer = 1048576
        Friend Const MaxCol As Integer = 16384
        Friend Const KeyRow As Long = 100000
        Friend ReadOnly Book As Workbook
        ''' <summary>Cells by row * KeyRow + column, so they come out in row order.</summary>
        Friend ReadOnly CellMap As New SortedDictionary(Of Long, Cell)
        Private _name As String

        Friend Sub New(ByVal xBook As Workbook, ByVal xName As String)
            Book = xBook
            _name = xName
        End Sub

        ''' <summary>Throws as Excel does when another sheet of the workbook already has the name.</summary>
        Public Property Name As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                ' Only a duplicate name is refused in this stub; Excel also throws for an empty
                ' name, a name longer than 31 characters, or one holding characters such as : \ /
                ' ? * [ ].
                For Each ws As Worksheet In Book.SheetList
                    If ws IsNot Me AndAlso String.Equals(ws.Name, value, StringComparison.OrdinalIgnoreCase) Then
                        Throw New COMException("That name is already taken. Try a different one.", &H800A03EC)
                    End If
                Next
                _name = value
            End Set
        End Property

        ''' <summary>Every cell of the sheet; Cells(row, col) is one cell and can be assigned a value.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, MaxRow, MaxCol)
            End Get
        End Property

        ''' <summary>Every row of the sheet; Rows(n) is row n.</summary>
        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Me, 1, 1, MaxRow, MaxCol, True)
            End Get
        End Property

        ''' <summary>Range("A1"), Range("A1:B2"), Range("A1", Missing) or Range(cell1, cell2).</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Dim a As Range = ToRange(Cell1)
                If IsMissing(Cell2) Then Return a
                Dim b As Range = ToRange(Cell2)
                Return New Range(Me, Math.Min(a.Row1, b.Row1), Math.Min(a.Col1, b.Col1), Math.Max(a.Row2, b.Row2), Math.Max(a.Col2, b.Col2))
            End Get
        End Property

        Public Sub Activate()
            Book.Active = Me
        End Sub

        ''' <summary>Writes the whole workbook, as Workbook.SaveAs does.</summary>
        Public Sub SaveAs(ByVal Filename As String)
            ' Always writes SpreadsheetML XML whatever the file name's extension, unlike Excel's
            ' SaveAs, which picks the format from its FileFormat argument or the default format.
            Book.Write(Filename)
        End Sub

        Private Function ToRange(ByVal x As Object) As Range
            If TypeOf x Is Range Then Return CType(x, Range)
            ' Only cell and cell:cell references parse here; Excel also takes whole columns or
            ' rows such as "A:C" or "2:5" and defined names, which throw in this stub.
            Dim m As Match = Regex.Match(CStr(x).Replace("$", ""), "^([A-Za-z]{1,3})(\d+)(?::([A-Za-z]{1,3})(\d+))?$")
            If Not m.Success Then Throw New COMException("Exception from HRESULT: 0x800A03EC", &H800A03EC)
            Dim r1 As Integer = CInt(m.Groups(2).Value)
            Dim c1 As Integer = ColumnNumber(m.Groups(1).Value)
            If Not m.Groups(3).Success Then Return New Range(Me, r1, c1, r1, c1)
            Dim r2 As Integer = CInt(m.Groups(4).Value)
            Dim c2 As Integer = ColumnNumber(m.Groups(3).Value)
            Return New Range(Me, Math.Min(r1, r2), Math.Min(c1, c2), Math.Max(r1, r2), Math.Max(c1, c2))
        End Function

        Friend Shared Function ColumnNumber(ByVal xLetters As String) As Integer
            Dim n As Integer = 0
            For Each ch As Char In xLetters.ToUpperInvariant()
                n = n * 26 + (AscW(ch) - 64)
            Next
            Return n
        End Function

        Friend Shared Function IsMissing(ByVal x As Object) As Boolean
            Return x Is Nothing OrElse TypeOf x Is System.Reflection.Missing
        End Function

        Friend Function GetCell(ByVal r As Integer, ByVal c As Integer, ByVal xCreate As Boolean) As Cell
            Dim k As Long = r * KeyRow + c
            Dim cell As Cell = Nothing
            If Not CellMap.TryGetValue(k, cell) AndAlso xCreate Then
                cell = New Cell()
                CellMap.Add(k, cell)
            End If
            Return cell
        End Function

        Friend Function IsFilled(ByVal r As Integer, ByVal c As Integer) As Boolean
            If r < 1 OrElse c < 1 OrElse r > MaxRow OrElse c > MaxCol Then Return False
            Dim cell As Cell = GetCell(r, c, False)
            Return cell IsNot Nothing AndAlso (cell.Value IsNot Nothing OrElse cell.Formula IsNot Nothing)
        End Function
    End Class

    ''' <summary>What one cell holds. Formula is kept in R1C1 form, Value as assigned.</summary>
    Friend Class Cell
        Public Value As Object
        Public Formula As String
        Public Bold As Boolean
        Public Italic As Boolean
        Public Size As Object

        ''' <summary>"bold|italic|size|date", or "" when the cell needs no style.</summary>
        Public Function StyleKey() As String
            Dim xSize As String = ""
            If Size IsNot Nothing Then xSize = CDbl(Size).ToString("R", CultureInfo.InvariantCulture)
            Dim xDate As Boolean = Formula Is Nothing AndAlso TypeOf Value Is DateTime
            If Not Bold AndAlso Not Italic AndAlso xSize = "" AndAlso Not xDate Then Return ""
            Return If(Bold, "1", "") & "|" & If(Italic, "1", "") & "|" & xSize & "|" & If(xDate, "1", "")
        End Function
    End Class

    ''' <summary>A rectangle of cells on one sheet (Row1..Row2, Col1..Col2).</summary>
    Public Class Range
        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly Row1 As Integer
        Friend ReadOnly Col1 As Integer
        Friend ReadOnly Row2 As Integer
        Friend ReadOnly Col2 As Integer
        ''' <summary>True for Worksheet.Rows, where Item(n) is the n-th row.</summary>
        Private ReadOnly _rows As Boolean

        Friend Sub New(ByVal ws As Worksheet, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer, Optional ByVal xRows As Boolean = False)
            Sheet = ws
            Row1 = r1
            Col1 = c1
            Row2 = r2
            Col2 = c2
            _rows = xRows
        End Sub

        ''' <summary>Item(row, col), relative to the top-left cell; Rows(n) gives row n.</summary>
        Default Public Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Object
            Get
                Dim r As Integer = Row1 + CInt(RowIndex) - 1
                If _rows Then Return New Range(Sheet, r, Col1, r, Col2)
                Dim c As Integer = Col1 + CInt(ColumnIndex) - 1
                Return New Range(Sheet, r, c, r, c)
            End Get
            Set(ByVal value As Object)
                CType(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property

        ''' <summary>
        ''' The top-left cell's value (Nothing when empty). Setting it fills every cell of the range; a
        ''' String starting with "=" is a formula. Nothing, DBNull and "" leave the cell empty.
        ''' </summary>
        Public Property Value As Object
            Get
                ' Excel gives a two-dimensional array for a range of more than one cell, and
                ' numbers back as Double; this stub gives the top-left cell's value as it was
                ' assigned.
                Dim cell As Cell = Sheet.GetCell(Row1, Col1, False)
                If cell Is Nothing Then Return Nothing
                Return cell.Value
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is DBNull OrElse (TypeOf value Is String AndAlso CStr(value) = "") Then value = Nothing
                Dim xFormula As String = Nothing
                ' Other text stays text in this stub, whereas Excel converts text that looks like
                ' a number or date as if it were typed, so "12" becomes the number 12.
                If TypeOf value Is String AndAlso CStr(value).StartsWith("=") Then xFormula = ToR1C1(CStr(value))
                For r As Integer = Row1 To Row2
                    For c As Integer = Col1 To Col2
                        Dim cell As Cell = Sheet.GetCell(r, c, True)
                        cell.Value = value
                        cell.Formula = xFormula
                    Next
                Next
            End Set
        End Property

        Public Property Formula As Object
            Get
                ' Reading gives the assigned value, "=..." text included; Excel's Formula gives
                ' the formula text, and a constant as text.
                Return Value
            End Get
            Set(ByVal value As Object)
                Me.Value = value
            End Set
        End Property

        ''' <summary>Cells(r, c).Range is the range itself.</summary>
        Public ReadOnly Property Range As Range
            Get
                Return Me
            End Get
        End Property

        ''' <summary>The filled block around the range: it grows while a touching row or column has data.</summary>
        Public ReadOnly Property CurrentRegion As Range
            Get
                Dim r1 As Integer = Row1, c1 As Integer = Col1, r2 As Integer = Row2, c2 As Integer = Col2
                Dim grown As Boolean = True
                While grown
                    grown = False
                    If r1 > 1 AndAlso AnyFilled(r1 - 1, c1 - 1, r1 - 1, c2 + 1) Then r1 -= 1 : grown = True
                    If r2 < Worksheet.MaxRow AndAlso AnyFilled(r2 + 1, c1 - 1, r2 + 1, c2 + 1) Then r2 += 1 : grown = True
                    If c1 > 1 AndAlso AnyFilled(r1 - 1, c1 - 1, r2 + 1, c1 - 1) Then c1 -= 1 : grown = True
                    If c2 < Worksheet.MaxCol AndAlso AnyFilled(r1 - 1, c2 + 1, r2 + 1, c2 + 1) Then c2 += 1 : grown = True
                End While
                Return New Range(Sheet, r1, c1, r2, c2)
            End Get
        End Property

        Public ReadOnly Property EntireColumn As Range
            Get
                Return New Range(Sheet, 1, Col1, Worksheet.MaxRow, Col2)
            End Get
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public ReadOnly Property Interior As New Interior()
        Public ReadOnly Property Borders As New Borders()

        ' Accepted, no effect on the file.
        Public Property HorizontalAlignment As Object
        Public Property WrapText As Object
        Public Property Orientation As Object
        Public Property AddIndent As Object
        Public Property IndentLevel As Object
        Public Property ShrinkToFit As Object
        Public Property NumberFormat As Object
        Public Property NumberFormatLocal As Object
        Public Property ColumnWidth As Object = 8.43
        Public Property RowHeight As Object = 15.0

        Public Sub Merge()
        End Sub

        Public Sub AutoFit()
        End Sub

        Public Sub [Select]()
        End Sub

        Public Sub BorderAround(Optional ByVal LineStyle As Object = Nothing, Optional ByVal Weight As Object = Nothing, Optional ByVal ColorIndex As Object = Nothing, Optional ByVal Color As Object = Nothing)
        End Sub

        Friend Iterator Function EachCell() As IEnumerable(Of Cell)
            For r As Integer = Row1 To Row2
                For c As Integer = Col1 To Col2
                    Yield Sheet.GetCell(r, c, True)
                Next
            Next
        End Function

        Private Function AnyFilled(ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer) As Boolean
            For r As Integer = r1 To r2
                For c As Integer = c1 To c2
                    If Sheet.IsFilled(r, c) Then Return True
                Next
            Next
            Return False
        End Function

        ''' <summary>
        ''' "=Sum(B3:B7)" in B8 gives "=Sum(R[-5]C:R[-1]C)". Plain A1 references only; text in quotes
        ''' is left alone. References are relative to the range's top-left cell, so one formula set on a
        ''' wider range is adjusted per cell as Excel does.
        ''' </summary>
        Private Function ToR1C1(ByVal xFormula As String) As String
            Dim parts() As String = xFormula.Split(""""c)
            For i As Integer = 0 To parts.Length - 1 Step 2
                parts(i) = Regex.Replace(parts(i), "(?<![A-Za-z0-9_])(\$?)([A-Za-z]{1,3})(\$?)(\d+)(?![A-Za-z0-9_(])",
                    Function(m As Match) As String
                        Dim c As Integer = Worksheet.ColumnNumber(m.Groups(2).Value)
                        Dim r As Integer = CInt(m.Groups(4).Value)
                        If c > Worksheet.MaxCol OrElse r < 1 OrElse r > Worksheet.MaxRow Then Return m.Value
                        Return "R" & Part(r, Row1, m.Groups(3).Value = "$") & "C" & Part(c, Col1, m.Groups(1).Value = "$")
                    End Function)
            Next
            Return String.Join("""", parts)
        End Function

        Private Shared Function Part(ByVal n As Integer, ByVal xFrom As Integer, ByVal xAbsolute As Boolean) As String
            If xAbsolute Then Return n.ToString(CultureInfo.InvariantCulture)
            If n = xFrom Then Return ""
            Return "[" & (n - xFrom).ToString(CultureInfo.InvariantCulture) & "]"
        End Function
    End Class

    ''' <summary>Bold, Italic and Size are kept per cell of the range; Color has no effect.</summary>
    Public Class Font
        Private ReadOnly _range As Range

        Friend Sub New(ByVal r As Range)
            _range = r
        End Sub

        Private ReadOnly Property First As Cell
            Get
                Return _range.Sheet.GetCell(_range.Row1, _range.Col1, True)
            End Get
        End Property

        Public Property Bold As Object
            Get
                ' The first cell's setting is given even for a mixed range, as for Italic and
                ' Size; Excel gives Null when the cells of the range differ.
                Return First.Bold
            End Get
            Set(ByVal value As Object)
                For Each c As Cell In _range.EachCell()
                    c.Bold = CBool(value)
                Next
            End Set
        End Property

        Public Property Italic As Object
            Get
                Return First.Italic
            End Get
            Set(ByVal value As Object)
                For Each c As Cell In _range.EachCell()
                    c.Italic = CBool(value)
                Next
            End Set
        End Property

        ''' <summary>A number or numeric text ("14").</summary>
        Public Property Size As Object
            Get
                ' Fixed 11 for a cell whose size was never set, whereas Excel gives the size of
                ' the workbook's Normal style.
                If First.Size Is Nothing Then Return 11.0
                Return First.Size
            End Get
            Set(ByVal value As Object)
                For Each c As Cell In _range.EachCell()
                    c.Size = CDbl(value)
                Next
            End Set
        End Property

        ''' <summary>"Regular", "Bold", "Italic" or "Bold Italic".</summary>
        Public Property FontStyle As Object
            Get
                Dim s As String = Trim(If(First.Bold, "Bold ", "") & If(First.Italic, "Italic", ""))
                Return If(s = "", "Regular", s)
            End Get
            Set(ByVal value As Object)
                Dim s As String = CStr(value)
                For Each c As Cell In _range.EachCell()
                    c.Bold = s.IndexOf("Bold", StringComparison.OrdinalIgnoreCase) >= 0
                    c.Italic = s.IndexOf("Italic", StringComparison.OrdinalIgnoreCase) >= 0
                Next
            End Set
        End Property

        Public Property Color As Object
    End Class

    ''' <summary>Accepted, no effect on the file.</summary>
    Public Class Interior
        Public Property Color As Object
    End Class

    ''' <summary>Accepted, no effect on the file.</summary>
    Public Class Borders
        Public Property LineStyle As Object
    End Class

End Namespace
