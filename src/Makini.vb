' Lets the user pick a PDF, shows its name, page count, size and folder, then converts it with
' PdfFocus into the format named in ComboBox1. The file dialog's FileOk handler fills TextBox1
' with the source path and TextBox2 with its folder. The convert button reads TextBox1 and
' ComboBox1 back from those controls. Every output is written beside the source PDF, so TextBox2
' is only checked for being non-empty. The rest of the form handles window buttons, a drop-down
' menu drawn by the nested renderer, and picture boxes that open web pages.
Imports SautinSoft

Public Class Makini
    ''' <summary>
    ''' InitializeComponent creates ContextMenuStrip1, so the renderer can only be set after it; if
    ''' either step throws, the exception is swallowed and the menu keeps its default look.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        Try
            InitializeComponent()
            ContextMenuStrip1.Renderer = New MyRenderer
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Toggles between maximized and normal, so a minimized window set here goes to maximized.
    ''' </summary>
    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        If (Me.WindowState = FormWindowState.Normal) Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    ''' <summary>
    ''' The offset is relative to menubtn: x = 1 and y = its height put the menu just under its
    ''' bottom edge, so a 40-pixel-high button opens it at (1, 40).
    ''' </summary>
    Private Sub menubtn_Click(sender As Object, e As EventArgs) Handles menubtn.Click
        Me.ContextMenuStrip1.Show(menubtn, 1, menubtn.Height)
    End Sub

    ''' <summary>
    ''' Hovering opens the menu the same way as clicking, so the user never needs to click.
    ''' </summary>
    Private Sub menubtn_MouseHover(sender As Object, e As EventArgs) Handles menubtn.MouseHover
        Me.ContextMenuStrip1.Show(menubtn, 1, menubtn.Height)
    End Sub

    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub


    ''' <summary>
    ''' End stops the process at once after a Yes, without the form's closing events; No leaves the
    ''' form open.
    ''' </summary>
    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Dim MsgBx As MsgBoxResult
        MsgBx = MsgBox("Are you sure you want to close the System?", MsgBoxStyle.YesNo, "Confirm Exit")
        If MsgBx = vbYes Then
            End
        End If
    End Sub
    Private Sub Makini_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' FileOk fires when the user accepts a file in the dialog, so this handler, not the button
    ''' that opened the dialog, fills in the file details.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        If OpenFileDialog1.FileName <> Nothing Or OpenFileDialog1.FileName <> "" Then
            Panel5.Visible = True
            ' TextBox1 is the source path that the convert button and the open-PDF button later
            ' read.
            TextBox1.Text = IO.Path.GetFullPath(OpenFileDialog1.FileName)
            Label10.Text = IO.Path.GetFileName(OpenFileDialog1.FileName)

            ' let's get the number of pages of needing PDF file
            ' open the needing Pdf document
            Dim f As New PdfFocus()
            ' A separate PdfFocus instance is used only to count pages; the convert button opens
            ' the file again with its own instance.
            f.OpenPdf(TextBox1.Text)
            Label11.Text = f.PageCount

            Dim Fileinfo As New IO.FileInfo(TextBox1.Text)
            Dim FileSize As Long = Fileinfo.Length
            ' Length is a byte count, shown in KB to two places. For example, a 200 KB file shows
            ' 200.
            Label15.Text = Math.Round(FileSize / 1024, 2)

            ' TextBox2 gets the PDF's folder, e.g. C:\docs for C:\docs\report.pdf.
            TextBox2.Text = System.IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
        End If

    End Sub

    ''' <summary>
    ''' The dialog's own result needs no further handling here, because FileOk has already filled
    ''' the panel when a file is chosen.
    ''' </summary>
    Private Sub BunifuThinButton21_Click(sender As Object, e As EventArgs) Handles BunifuThinButton21.Click
        OpenFileDialog1.Filter = "PDF Files(*.pdf)|*.pdf"
        If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub

    End Sub

    ''' <summary>
    ''' Only the panel and TextBox1 are reset; the labels and TextBox2 keep their old values, but an
    ''' empty TextBox1 makes the convert button stop with its first error.
    ''' </summary>
    Private Sub BunifuImageButton5_Click(sender As Object, e As EventArgs) Handles BunifuImageButton5.Click
        Panel5.Visible = False
        TextBox1.Clear()
    End Sub

    Private Sub BunifuImageButton4_Click(sender As Object, e As EventArgs) Handles BunifuImageButton4.Click
        DefaultHandler.Open(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Checks run in order (file, then format, then folder), and only the first missing input is
    ''' reported.
    ''' </summary>
    Private Sub BunifuFlatButton1_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton1.Click
        If (TextBox1.Text = "") Then
            MessageBox.Show("Please select PDF File", "INPUT ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            If (ComboBox1.Text = "") Then
                MessageBox.Show("Please select Output Format", "INPUT ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                If (TextBox2.Text = "") Then
                    MessageBox.Show("Please select Output Folder", "INPUT ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else

                    ' PictureBox3 and Label19 show while converting and are hidden after the Try
                    ' block, so they hide both after success and after a caught error.
                    Try
                        PictureBox3.Visible = True
                        Label19.Visible = True
                        ' to convert a PDF to a Word document 

                        If (ComboBox1.Text = "Microsoft Word") Then

                            Dim pdfFilePath As String = TextBox1.Text
                            ' Output sits beside the source with a new extension, e.g.
                            ' C:\docs\report.pdf gives C:\docs\report.docx.
                            Dim wordFilePath As String = IO.Path.ChangeExtension(pdfFilePath, ".docx")
                            Dim f As New PdfFocus()

                            f.OpenPdf(pdfFilePath)

                            ' A PDF that opens with zero pages skips conversion, and no message is
                            ' shown.
                            If f.PageCount > 0 Then
                                ' specify output format
                                f.WordOptions.Format = PdfFocus.CWordOptions.eWordDocument.Docx

                                ' convert
                                Dim result As Integer = f.ToWord(wordFilePath)
                                ' Only a zero result, with "Open file after convertion" ticked, offers
                                ' to open the output. Otherwise it ends without a message.
                                If result = 0 AndAlso BunifuCheckbox1.Checked Then
                                    Dim MsgBx As MsgBoxResult
                                    MsgBx = MsgBox("File has been Converted Successifully, Open now?", MsgBoxStyle.YesNo, "File Converted")
                                    If MsgBx = vbYes Then
                                        DefaultHandler.Open(wordFilePath)
                                    End If
                                End If
                            End If

                        Else
                            If (ComboBox1.Text = "Microsoft Excel") Then
                                Dim pdfFilePath As String = TextBox1.Text

                                Dim excelFilePath As String = IO.Path.ChangeExtension(pdfFilePath, ".xls")


                                Dim f As New PdfFocus()
                                ' Excel options are set before OpenPdf, while the Word branch sets
                                ' its format after opening.
                                f.ExcelOptions.ConvertNonTabularDataToSpreadsheet = True
                                f.ExcelOptions.PreservePageLayout = True
                                f.OpenPdf(pdfFilePath)

                                If f.PageCount > 0 Then
                                    ' convert

                                    Dim result As Integer = f.ToExcel(excelFilePath)

                                    If result = 0 AndAlso BunifuCheckbox1.Checked Then
                                        Dim MsgBx As MsgBoxResult
                                        MsgBx = MsgBox("File has been Converted Successifully, Open now?", MsgBoxStyle.YesNo, "File Converted")
                                        If MsgBx = vbYes Then
                                            DefaultHandler.Open(excelFilePath)
                                        End If
                                    End If
                                End If
                            Else
                                If (ComboBox1.Text = "XML") Then
                                    Dim pdfFilePath As String = TextBox1.Text
                                    Dim xmlFilePath As String = IO.Path.ChangeExtension(pdfFilePath, ".xml")
                                    Dim f As New PdfFocus()
                                    ' The XML branch turns off the non-tabular conversion that the
                                    ' Excel branch turns on.
                                    f.XmlOptions.ConvertNonTabularDataToSpreadsheet = False
                                    f.OpenPdf(pdfFilePath)

                                    If f.PageCount > 0 Then
                                        ' convert
                                        Dim result As Integer = f.ToXml(xmlFilePath)
                                        If result = 0 AndAlso BunifuCheckbox1.Checked Then
                                            Dim MsgBx As MsgBoxResult
                                            MsgBx = MsgBox("File has been Converted Successifully, Open now?", MsgBoxStyle.YesNo, "File Converted")
                                            If MsgBx = vbYes Then
                                                DefaultHandler.Open(xmlFilePath)
                                            End If
                                        End If
                                    End If

                                Else
                                    If (ComboBox1.Text = "HTML") Then
                                        Dim pdfFilePath As String = TextBox1.Text
                                        Dim htmlFilePath As String = IO.Path.ChangeExtension(pdfFilePath, ".htm")
                                        Dim f As New PdfFocus()
                                        ' Images are written as separate PNG files under a
                                        ' subfolder beside the PDF instead of being embedded in
                                        ' the page.
                                        f.HtmlOptions.ImageFolder = IO.Path.GetDirectoryName(pdfFilePath)
                                        ' For C:\docs\report.pdf this gives the subfolder name
                                        ' report_images inside C:\docs, next to report.htm.
                                        f.HtmlOptions.ImageSubFolder = String.Format("{0}_images", IO.Path.GetFileNameWithoutExtension(pdfFilePath))
                                        f.HtmlOptions.ImageType = PdfFocus.CHtmlOptions.eHtmlImageType.Png
                                        f.HtmlOptions.IncludeImageInHtml = False
                                        f.HtmlOptions.Title = "Simple text"
                                        f.OpenPdf(pdfFilePath)

                                        If f.PageCount > 0 Then
                                            ' convert
                                            Dim result As Integer = f.ToHtml(htmlFilePath)
                                            If result = 0 AndAlso BunifuCheckbox1.Checked Then
                                                Dim MsgBx As MsgBoxResult
                                                MsgBx = MsgBox("File has been Converted Successifully, Open now?", MsgBoxStyle.YesNo, "File Converted")
                                                If MsgBx = vbYes Then
                                                    DefaultHandler.Open(htmlFilePath)
                                                End If
                                            End If
                                        End If
                                    Else
                                        If (ComboBox1.Text = "Image") Then
                                            Dim f As New PdfFocus
                                            Dim pdfFilePath As String = TextBox1.Text
                                            Dim imageFolder As String = IO.Path.GetDirectoryName(pdfFilePath)
                                            f.OpenPdf(pdfFilePath)
                                            If f.PageCount > 0 Then
                                                f.ImageOptions.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg
                                                ' 200 dpi with JPEG quality 95 applies to every page
                                                ' written in the loop below.
                                                f.ImageOptions.Dpi = 200
                                                f.ImageOptions.JpegQuality = 95
                                                ' Pages are numbered from 1 to PageCount, so a
                                                ' 3-page PDF yields Page 1.jpg, Page 2.jpg and Page
                                                ' 3.jpg in the PDF's folder.
                                                For page As Integer = 1 To f.PageCount
                                                    ' save every page as one JPEG
                                                    Dim jpegPage As String = IO.Path.Combine(imageFolder,
                                                                                         String.Format("Page {0}.jpg",
                                                                                                       page))
                                                    Dim result As Integer = f.ToImage(jpegPage, page)
                                                    ' The prompt is tied to page 1 only. Answering Yes
                                                    ' opens that image while the loop goes on writing
                                                    ' the remaining pages.
                                                    If page = 1 AndAlso result = 0 AndAlso BunifuCheckbox1.Checked Then

                                                        Dim MsgBx As MsgBoxResult
                                                        MsgBx = MsgBox("File has been Converted Successifully, Open now?", MsgBoxStyle.YesNo, "File Converted")
                                                        If MsgBx = vbYes Then
                                                            DefaultHandler.Open(jpegPage)
                                                        End If

                                                    End If
                                                Next
                                            End If
                                        Else
                                            If (ComboBox1.Text = "Text") Then
                                                Dim pdfFilePath As String = TextBox1.Text
                                                ' Any ComboBox1 text that matches none of these six
                                                ' names falls through every branch, and nothing is
                                                ' converted.
                                                Dim textFilePath As String = IO.Path.ChangeExtension(pdfFilePath, ".txt")
                                                Dim f As New PdfFocus()
                                                f.OpenPdf(pdfFilePath)

                                                If f.PageCount > 0 Then
                                                    ' convert
                                                    Dim result As Integer = f.ToText(textFilePath)
                                                    If result = 0 AndAlso BunifuCheckbox1.Checked Then
                                                        Dim MsgBx As MsgBoxResult
                                                        MsgBx = MsgBox("File has been Converted Successifully, Open now?", MsgBoxStyle.YesNo, "File Converted")
                                                        If MsgBx = vbYes Then
                                                            DefaultHandler.Open(textFilePath)
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        ' Errors from opening or converting in any branch end up here, and the
                        ' message text is shown as it is.
                        MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                    PictureBox3.Visible = False
                    Label19.Visible = False
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Shows the Support Us window, the OpenFile form, as a modal dialog. It holds no file dialog.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        OpenFile.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        ' Opens a web page through DefaultHandler.Open; PictureBox4 and PictureBox6 pass the same
        ' string.
        DefaultHandler.Open("http://vendor.example/")
    End Sub

    ''' <summary>
    ''' Quits at once with End, without the Yes/No confirmation that the close button asks for.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        End
    End Sub
    ''' <summary>
    ''' Paints every menu item background of ContextMenuStrip1 itself and sets its text to white.
    ''' </summary>
    Public Class MyRenderer
        Inherits ToolStripProfessionalRenderer
        ' Deal with the background
        Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As System.Windows.Forms.ToolStripItemRenderEventArgs)
            Try
                Dim baseRect As New Rectangle(Point.Empty, e.Item.Size)
                ' Selected (hovered) items are black and all others blue (13, 134, 224); IIf
                ' returns Object, and the result is converted to Color.
                Dim bgColor As Color = IIf(e.Item.Selected, Color.FromArgb(0, 0, 0), Color.FromArgb(13, 134, 224))
                e.Item.ForeColor = Color.White
                ' Fill it!
                Using b As New SolidBrush(bgColor)
                    ' The rectangle starts at the item's own origin because the item's Graphics is
                    ' drawn relative to that item.
                    e.Graphics.FillRectangle(b, baseRect)
                End Using
            Catch ex As Exception

            End Try

        End Sub

    End Class

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        DefaultHandler.Open("http://vendor.example/")

    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        DefaultHandler.Open("http://vendor.example/")

    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' Opens a different page under the same site as the other picture boxes.
        DefaultHandler.Open("http://vendor.example/Mauzo")

    End Sub

End Class
