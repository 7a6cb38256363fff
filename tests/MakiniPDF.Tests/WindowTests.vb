' Windows Forms wants one window at a time here.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class WindowTests
    <Fact>
    Public Sub MainWindowFinishesInitializeComponent()
        Using window As New Makini()
            Assert.IsType(Of Makini.MyRenderer)(window.ContextMenuStrip1.Renderer)
            ' The format list is compared item by item in order, so reordering the combo box items
            ' breaks this test.
            Assert.Equal({"Microsoft Word", "Microsoft Excel", "XML", "HTML", "Image", "Text"}, window.ComboBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub SupportUsOpensTheSupportWindowAndItsCloseButtonClosesIt()
        Using window As New Makini()
            ' Stays Nothing unless the menu click really opens a window, which the NotNull check
            ' below catches.
            Dim support As OpenFile = Nothing
            Dialogs(Sub() window.ToolStripMenuItem9.PerformClick(),
                    onWindow:=Sub(opened)
                                  support = DirectCast(opened, OpenFile)
                                  ClickOn(support.BunifuImageButton1)
                              End Sub)
            Assert.NotNull(support)
            ' The support window counts as closed when Visible turns False, so the check does not
            ' depend on it being disposed.
            Assert.False(support.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TitleBarButtonsMaximizeRestoreMinimizeAndCloseAsksFirst()
        ' Not shown: with no window manager on the test display, a shown window's state stays as it is.
        Using window As New Makini()
            ' The same button toggles: the first click maximizes and the second restores the
            ' window to Normal.
            ClickOn(window.BunifuImageButton2)
            Assert.Equal(FormWindowState.Maximized, window.WindowState)
            ClickOn(window.BunifuImageButton2)
            Assert.Equal(FormWindowState.Normal, window.WindowState)
            ClickOn(window.BunifuImageButton3)
            Assert.Equal(FormWindowState.Minimized, window.WindowState)

            ' The confirmation is answered "No", so besides the exact prompt text, the window must
            ' still be undisposed afterwards.
            Dim seen = Dialogs(Sub() ClickOn(window.BunifuImageButton1), "No")
            Assert.Equal({"Confirm Exit: Are you sure you want to close the System?"}, seen)
            Assert.False(window.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub RemoveButtonHidesTheInfoPanelAndClearsTheSelection()
        Using window As New Makini()
            window.Show()
            ' Loading a PDF makes the info panel visible, which is the state the remove button has
            ' to undo.
            AddPdf(window, SamplePdf.Make())
            Assert.True(window.Panel5.Visible)

            ClickOn(window.BunifuImageButton5)

            Assert.False(window.Panel5.Visible)
            Assert.Equal("", window.TextBox1.Text)
            ' A format is chosen here so the error that follows can only come from the cleared PDF
            ' selection.
            window.ComboBox1.SelectedItem = "Text"
            Assert.Equal({"INPUT ERROR: Please select PDF File"}, Dialogs(Sub() ClickOn(window.BunifuFlatButton1)))
        End Using
    End Sub

    <Fact>
    Public Sub ConvertAsksForThePdfThenTheFormatThenTheFolder()
        Using window As New Makini()
            ' Validation runs in a fixed order of PDF, then format, then folder; each step
            ' supplies one input so the next message shows.
            Dim convert As Action = Sub() ClickOn(window.BunifuFlatButton1)
            Assert.Equal({"INPUT ERROR: Please select PDF File"}, Dialogs(convert))
            AddPdf(window, SamplePdf.Make())
            Assert.Equal({"INPUT ERROR: Please select Output Format"}, Dialogs(convert))
            window.ComboBox1.SelectedItem = "Text"
            ' Clearing the folder box leaves the folder as the only missing input.
            window.TextBox2.Clear()
            Assert.Equal({"INPUT ERROR: Please select Output Folder"}, Dialogs(convert))
        End Using
    End Sub

    <Fact>
    Public Sub LinksAndThePdfIconGoToTheDefaultHandler()
        Using window As New Makini()
            Dim pdf = SamplePdf.Make()
            AddPdf(window, pdf)
            ' Earlier records are cleared so only the five openings triggered below are counted.
            ClearOpened()
            window.ToolStripMenuItem10.PerformClick()
            ClickOn(window.PictureBox4)
            ClickOn(window.PictureBox5)
            ClickOn(window.PictureBox6)
            ' This icon opens the loaded PDF's own path rather than a web address.
            ClickOn(window.BunifuImageButton4)
            ' Each address goes to its own opener process, so they may arrive in any order.
            Assert.Equal({"http://vendor.example/", "http://vendor.example/", "http://vendor.example/",
                          "http://vendor.example/Mauzo", pdf}.OrderBy(Function(line) line), Opened(5).OrderBy(Function(line) line))
        End Using
    End Sub
End Class
