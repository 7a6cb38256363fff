' Replacement for the outside SautinSoft PdfFocus converter, which no registry serves. It reads the
' PDF with PdfPig and writes Word and Excel files with NPOI; XML, HTML and text are written here, and
' pages become images through the PageRenderer stand-in.
Public Class PdfFocus

    Public Class CWordOptions
        Public Enum eWordDocument
            Docx
        End Enum

        Public Property Format As eWordDocument
    End Class

    Public Class CExcelOptions
        ''' <summary>False keeps only the lines that split into cells.</summary>
        Public Property ConvertNonTabularDataToSpreadsheet As Boolean = True
        ''' <summary>True gives each page a sheet of its own.</summary>
        Public Property PreservePageLayout As Boolean
    End Class

    Public Class CXmlOptions
        ''' <summary>True writes every line as a row; False only the lines that split into cells.</summary>
        Public Property ConvertNonTabularDataToSpreadsheet As Boolean
    End Class

    Public Class CHtmlOptions
        Public Enum eHtmlImageType
            Png
        End Enum

        Public Property ImageFolder As String = ""
        Public Property ImageSubFolder As String = "images"
        Public Property ImageType As eHtmlImageType
        ''' <summary>True puts the images into the page itself; False writes them to ImageFolder\ImageSubFolder.</summary>
        Public Property IncludeImageInHtml As Boolean
        Public Property Title As String = ""
    End Class

    Public Class CImageOptions
        Public Property ImageFormat As ImageFormat = ImageFormat.Png
        Public Property Dpi As Integer = 96
        Public Property JpegQuality As Integer = 90
    End Class

    Private document As PdfDocument

    Public ReadOnly Property WordOptions As New CWordOptions
    Public ReadOnly Property ExcelOptions As New CExcelOptions
    Public ReadOnly Property XmlOptions As New CXmlOptions
    Public ReadOnly Property HtmlOptions As New CHtmlOptions
    Public ReadOnly Property ImageOptions As New CImageOptions

    ''' <summary>The open PDF's number of pages; 0 where none could be read.</summary>
    Public ReadOnly Property PageCount As Integer
        Get
            Return If(document Is Nothing, 0, document.NumberOfPages)
        End Get
    End Property

    ''' <summary>Opens the PDF. A file that can't be read leaves PageCount at 0.</summary>
    Public Sub OpenPdf(path As String)
        Try
            document = PdfDocument.Open(File.ReadAllBytes(path))
        Catch ex As Exception
            document = Nothing
        End Try
    End Sub

    ''' <summary>A .docx with a paragraph a line, each page after a page break.</summary>
    Public Function ToWord(path As String) As Integer
        If PageCount = 0 Then Return 1
        Dim word As New NPOI.XWPF.UserModel.XWPFDocument()
        For Each page In Pages()
            If word.Paragraphs.Count > 0 Then word.CreateParagraph().CreateRun().AddBreak(NPOI.XWPF.UserModel.BreakType.PAGE)
            For Each line In page
                word.CreateParagraph().CreateRun().SetText(String.Join(" ", line))
            Next
        Next
        Using output As FileStream = File.Create(path)
            word.Write(output)
        End Using
        Return 0
    End Function

    ''' <summary>An .xls workbook with a row a line and a cell a run of words.</summary>
    Public Function ToExcel(path As String) As Integer
        If PageCount = 0 Then Return 1
        Dim book As New NPOI.HSSF.UserModel.HSSFWorkbook()
        Dim sheet As NPOI.SS.UserModel.ISheet = Nothing
        Dim number As Integer = 0
        For Each page In Pages()
            number += 1
            If sheet Is Nothing OrElse ExcelOptions.PreservePageLayout Then
                sheet = book.CreateSheet(If(ExcelOptions.PreservePageLayout, "Page " & number, "Sheet1"))
            End If
            For Each line In page
                If line.Count < 2 AndAlso Not ExcelOptions.ConvertNonTabularDataToSpreadsheet Then Continue For
                Dim row = sheet.CreateRow(sheet.PhysicalNumberOfRows)
                For column As Integer = 0 To line.Count - 1
                    row.CreateCell(column).SetCellValue(line(column))
                Next
            Next
        Next
        Using output As FileStream = File.Create(path)
            book.Write(output)
        End Using
        Return 0
    End Function

    ''' <summary>An XML file of the pages: rows of cells, and the other lines as text.</summary>
    Public Function ToXml(path As String) As Integer
        If PageCount = 0 Then Return 1
        Dim xml = <document>
                      <%= Pages().Select(
                          Function(page, index) <page number=<%= index + 1 %>>
                                                    <%= page.Select(Function(line) If(line.Count > 1 OrElse XmlOptions.ConvertNonTabularDataToSpreadsheet,
                                                        <row><%= line.Select(Function(cell) <cell><%= cell %></cell>) %></row>,
                                                        <text><%= line(0) %></text>)) %>
                                                </page>) %>
                  </document>
        xml.Save(path)
        Return 0
    End Function

    ''' <summary>An HTML page titled HtmlOptions.Title with a paragraph a line and the PDF's images as PNG.</summary>
    Public Function ToHtml(path As String) As Integer
        If PageCount = 0 Then Return 1
        Dim folder As String = IO.Path.Combine(HtmlOptions.ImageFolder, HtmlOptions.ImageSubFolder)
        Dim body = <body/>
        For Each page As Page In document.GetPages()
            body.Add(TextLines(page).Select(Function(line) <p><%= String.Join(" ", line) %></p>))
            Dim number As Integer = 0
            For Each picture In page.GetImages()
                Dim png As Byte() = PngBytes(picture)
                If png Is Nothing Then Continue For
                number += 1
                Dim source As String
                If HtmlOptions.IncludeImageInHtml Then
                    source = "data:image/png;base64," & Convert.ToBase64String(png)
                Else
                    Dim file As String = IO.Path.GetFullPath(IO.Path.Combine(folder, String.Format("page{0}_image{1}.png", page.Number, number)))
                    Directory.CreateDirectory(folder)
                    IO.File.WriteAllBytes(file, png)
                    source = New Uri(IO.Path.GetFullPath(path)).MakeRelativeUri(New Uri(file)).ToString()
                End If
                body.Add(<img src=<%= source %>/>)
            Next
        Next
        IO.File.WriteAllText(path, "<!DOCTYPE html>" & vbLf & <html><head><meta charset="utf-8"/><title><%= HtmlOptions.Title %></title></head><%= body %></html>.ToString())
        Return 0
    End Function

    ''' <summary>The given page (1-based) as an image file in ImageOptions.ImageFormat.</summary>
    Public Function ToImage(path As String, page As Integer) As Integer
        If PageCount = 0 Then Return 1
        Using picture As Bitmap = PageRenderer.Render(document.GetPage(page), ImageOptions.Dpi)
            If ImageOptions.ImageFormat.Equals(ImageFormat.Jpeg) Then
                Dim quality As New EncoderParameters(1)
                quality.Param(0) = New EncoderParameter(Encoder.Quality, CLng(ImageOptions.JpegQuality))
                picture.Save(path, ImageCodecInfo.GetImageEncoders().First(Function(codec) codec.FormatID = ImageFormat.Jpeg.Guid), quality)
            Else
                picture.Save(path, ImageOptions.ImageFormat)
            End If
        End Using
        Return 0
    End Function

    ''' <summary>A text file of the pages' lines.</summary>
    Public Function ToText(path As String) As Integer
        If PageCount = 0 Then Return 1
        File.WriteAllLines(path, Pages().SelectMany(Function(page) page.Select(Function(line) String.Join(" ", line))))
        Return 0
    End Function

    Private Function Pages() As IEnumerable(Of List(Of List(Of String)))
        Return document.GetPages().Select(AddressOf TextLines)
    End Function

    ''' <summary>The page's lines, top to bottom, each as its cells: runs of words that wide gaps part.</summary>
    Private Shared Function TextLines(page As Page) As List(Of List(Of String))
        Dim lines As New List(Of List(Of Word))
        For Each word In page.GetWords().OrderByDescending(Function(w) w.Letters(0).StartBaseLine.Y)
            Dim line = lines.LastOrDefault()
            If line Is Nothing OrElse line(0).Letters(0).StartBaseLine.Y - word.Letters(0).StartBaseLine.Y > word.BoundingBox.Height / 2 Then
                line = New List(Of Word)
                lines.Add(line)
            End If
            line.Add(word)
        Next
        Return lines.Select(Function(line) Cells(line.OrderBy(Function(w) w.BoundingBox.Left).ToList())).ToList()
    End Function

    ''' <summary>Parts a line where the gap between two words is wider than two of its average letters.</summary>
    Private Shared Function Cells(line As List(Of Word)) As List(Of String)
        Dim letterWidth As Double = line.Sum(Function(w) w.BoundingBox.Width) / line.Sum(Function(w) w.Text.Length)
        Dim result As New List(Of String) From {line(0).Text}
        For i As Integer = 1 To line.Count - 1
            If line(i).BoundingBox.Left - line(i - 1).BoundingBox.Right > 2 * letterWidth Then
                result.Add(line(i).Text)
            Else
                result(result.Count - 1) &= " " & line(i).Text
            End If
        Next
        Return result
    End Function

    ''' <summary>The image as PNG: PdfPig converts what it can, System.Drawing decodes the rest (JPEG);
    ''' Nothing where neither can.</summary>
    Private Shared Function PngBytes(picture As IPdfImage) As Byte()
        Dim png As Byte() = Nothing
        If picture.TryGetPng(png) Then Return png
        Try
            Using raw As New MemoryStream(picture.RawMemory.ToArray()), decoded As Image = Image.FromStream(raw), output As New MemoryStream()
                decoded.Save(output, ImageFormat.Png)
                Return output.ToArray()
            End Using
        Catch ex As ArgumentException
            Return Nothing
        End Try
    End Function
End Class
