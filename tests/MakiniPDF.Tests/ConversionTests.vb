Public Class ConversionTests
    Private Const Converted As String = "File Converted: File has been Converted Successifully, Open now?"

    ''' <summary>Adds the sample PDF and converts it to the format; returns the PDF's path.</summary>
    Private Shared Function Convert(format As String, Optional answer As String = "No") As String
        Using window As New Makini()
            Dim pdf = SamplePdf.Make()
            AddPdf(window, pdf)
            window.ComboBox1.SelectedItem = format
            Assert.Equal({Converted}, Dialogs(Sub() ClickOn(window.BunifuFlatButton1), answer))
            Return pdf
        End Using
    End Function

    <Fact>
    Public Sub AddShowsTheNamePagesSizeAndFolder()
        Using window As New Makini()
            Dim pdf = SamplePdf.Make()
            AddPdf(window, pdf)
            Assert.Equal("report.pdf", window.Label10.Text)
            Assert.Equal("2", window.Label11.Text)
            Assert.Equal(Math.Round(New IO.FileInfo(pdf).Length / 1024, 2).ToString(), window.Label15.Text)
            Assert.Equal(IO.Path.GetDirectoryName(pdf), window.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AFileThatIsNotAPdfHasNoPagesAndIsNotConverted()
        Using window As New Makini()
            Dim broken = IO.Path.ChangeExtension(SamplePdf.Make(), ".broken.pdf")
            IO.File.WriteAllText(broken, "not a PDF")
            AddPdf(window, broken)
            Assert.Equal("0", window.Label11.Text)
            window.ComboBox1.SelectedItem = "Text"
            Assert.Empty(Dialogs(Sub() ClickOn(window.BunifuFlatButton1)))
            Assert.False(IO.File.Exists(IO.Path.ChangeExtension(broken, ".txt")))
        End Using
    End Sub

    <Fact>
    Public Sub WordHoldsEachLineAsAParagraph()
        Dim pdf = Convert("Microsoft Word")
        Using file = IO.File.OpenRead(IO.Path.ChangeExtension(pdf, ".docx"))
            Dim lines = New XWPFDocument(file).Paragraphs.Select(Function(p) p.Text).Where(Function(t) t.Trim() <> "")
            Assert.Equal({"Invoice for March", "Item Amount", "Second page closing words"}, lines)
        End Using
    End Sub

    <Fact>
    Public Sub ExcelHasASheetAPageWithTheTableSplitIntoCells()
        Dim pdf = Convert("Microsoft Excel")
        Using file = IO.File.OpenRead(IO.Path.ChangeExtension(pdf, ".xls"))
            Dim book As New HSSFWorkbook(file)
            Assert.Equal(2, book.NumberOfSheets)
            Assert.Equal("Invoice for March", book.GetSheetAt(0).GetRow(0).GetCell(0).StringCellValue)
            Dim row = book.GetSheetAt(0).GetRow(1)
            Assert.Equal({"Item", "Amount"}, row.Cells.Select(Function(c) c.StringCellValue))
            Assert.Equal("Second page closing words", book.GetSheetAt(1).GetRow(0).GetCell(0).StringCellValue)
        End Using
    End Sub

    <Fact>
    Public Sub XmlKeepsTablesAsRowsAndOtherLinesAsText()
        Dim pdf = Convert("XML")
        Dim pages = XDocument.Load(IO.Path.ChangeExtension(pdf, ".xml")).Root.Elements("page").ToList()
        Assert.Equal(2, pages.Count)
        Assert.Equal("Invoice for March", pages(0).Element("text").Value)
        Assert.Equal({"Item", "Amount"}, pages(0).Element("row").Elements("cell").Select(Function(c) c.Value))
        Assert.Equal("Second page closing words", pages(1).Element("text").Value)
    End Sub

    <Fact>
    Public Sub HtmlHoldsTheTextAndLinksTheImagesWrittenBesideIt()
        Dim pdf = Convert("HTML")
        Dim html = IO.File.ReadAllText(IO.Path.ChangeExtension(pdf, ".htm"))
        Assert.Contains("<title>Simple text</title>", html)
        Assert.Contains("Invoice for March", html)
        Assert.Contains("Second page closing words", html)
        Dim images = IO.Directory.GetFiles(IO.Path.Combine(IO.Path.GetDirectoryName(pdf), "report_images"), "*.png")
        Assert.Single(images)
        Assert.Contains("src=""report_images/" & IO.Path.GetFileName(images(0)) & """", html)
    End Sub

    <Fact>
    Public Sub ImageWritesOneJpegAPageAtTheChosenResolution()
        Dim folder = IO.Path.GetDirectoryName(Convert("Image"))
        For page = 1 To 2
            Using picture = Image.FromFile(IO.Path.Combine(folder, String.Format("Page {0}.jpg", page)))
                Assert.Equal(Imaging.ImageFormat.Jpeg, picture.RawFormat)
                Assert.Equal(New Size(CInt(SamplePdf.PageWidth * 200 / 72), CInt(SamplePdf.PageHeight * 200 / 72)), picture.Size)
            End Using
        Next
        Assert.False(IO.File.Exists(IO.Path.Combine(folder, "Page 3.jpg")))
    End Sub

    <Fact>
    Public Sub TextHoldsTheLinesAndYesHandsTheFileToTheDefaultHandler()
        ClearOpened()
        Dim text = IO.Path.ChangeExtension(Convert("Text", "Yes"), ".txt")
        Assert.Equal({"Invoice for March", "Item Amount", "Second page closing words"}, IO.File.ReadAllLines(text))
        Assert.Equal({text}, Opened(1))
    End Sub

    <Fact>
    Public Sub UntickingOpenFileAfterConvertionWritesTheOutputWithNoPrompt()
        Using window As New Makini()
            Dim pdf = SamplePdf.Make()
            AddPdf(window, pdf)
            ClickOn(window.BunifuCheckbox1)
            window.ComboBox1.SelectedItem = "Text"
            Assert.Empty(Dialogs(Sub() ClickOn(window.BunifuFlatButton1), "No"))
            Assert.True(IO.File.Exists(IO.Path.ChangeExtension(pdf, ".txt")))
        End Using
    End Sub

    <Fact>
    Public Sub AnOutputThatCannotBeWrittenShowsTheError()
        Using window As New Makini()
            Dim pdf = SamplePdf.Make()
            IO.Directory.CreateDirectory(IO.Path.ChangeExtension(pdf, ".txt"))
            window.Show()
            AddPdf(window, pdf)
            window.ComboBox1.SelectedItem = "Text"
            Dim seen = Dialogs(Sub() ClickOn(window.BunifuFlatButton1))
            Assert.StartsWith("Error: ", Assert.Single(seen))
            Assert.False(window.Label19.Visible)
        End Using
    End Sub
End Class
