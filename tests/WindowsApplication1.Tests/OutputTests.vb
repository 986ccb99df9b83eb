' Export, clipboard and printing: what each leaves behind for the user.
Public Class OutputTests

    ' Form1 writes "c:\tmpmulti.<type>": here that literal name in the working directory, which
    ' only the native Image.FromFile opens as it is.
    <Theory>
    <InlineData("cmdBMP", "bmp")>
    <InlineData("cmdGIF", "gif")>
    <InlineData("cmdJPG", "jpg")>
    <InlineData("cmdPNG", "png")>
    <InlineData("cmdTIF", "tif")>
    Public Sub ExportWritesTheTypedPage(ByVal Name As String, ByVal Type As String)
        ' Saves the working directory so the Finally block can put it back, then switches to a new
        ' random folder under the temp path; the relative file name is resolved there, so a file
        ' left by an earlier run cannot pass the check.
        Dim folder As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Try
            Using f = Shown()
                f.txtPageNo.Text = "2"
                ' The typed page number is 2, so page 2 (200 x 300) should be exported. Answering
                ' replies OK to any modal dialog the button opens. Controls.Find searches nested
                ' containers and takes the first match, so a mistyped button name fails with an
                ' index error before anything is clicked.
                Answering(DialogResult.OK, AddressOf CType(f.Controls.Find(Name, True)(0), Button).PerformClick)
            End Using
            Using written As Image = Image.FromFile("c:\tmpmulti." & Type)
                Dim formats As New Dictionary(Of String, Imaging.ImageFormat) From {
                    {"bmp", Imaging.ImageFormat.Bmp}, {"gif", Imaging.ImageFormat.Gif}, {"jpg", Imaging.ImageFormat.Jpeg},
                    {"png", Imaging.ImageFormat.Png}, {"tif", Imaging.ImageFormat.Tiff}}
                ' Comparing RawFormat GUIDs checks the encoding that was actually written, not
                ' only the extension; for example "jpg" must decode as Jpeg.
                Assert.Equal(formats(Type).Guid, written.RawFormat.Guid)
                ' 200 x 300 is page 2's size, while page 1 is 240 x 180, so this proves the typed
                ' page was exported and not the shown one.
                Assert.Equal(New Size(200, 300), written.Size)
            End Using
        Finally
            ' Restored even when an assertion fails, so later tests resolve relative paths against
            ' the original directory.
            Environment.CurrentDirectory = folder
        End Try
    End Sub

    <Fact>
    Public Sub CopyToClipboardOffersTheImage()
        Using f = Shown()
            ' Clearing first means a true ContainsImage can only come from this click, not from an
            ' image left behind by an earlier test.
            Clipboard.Clear()
            f.cmdCopyToClipboard.PerformClick()
            Assert.True(Clipboard.ContainsImage())
        End Using
    End Sub

    ' The page the printer stand-in wrote for Printer, removed before the click.
    Private Shared Function PrintedPage(ByVal Printer As String, ByVal Click As Action, Optional ByVal Answer As DialogResult = DialogResult.OK) As Size?
        ' Every print lands in one file per printer name, so the file is deleted first and its
        ' existence afterwards can only come from this click.
        Dim page As String = AxMultiTiffViewerLib.TempFolderPrinter.PagePath(Printer)
        File.Delete(page)
        Answering(Answer, Click)
        ' Returning Nothing when the file is absent lets callers use Assert.Null for a cancelled
        ' or refused print.
        If Not File.Exists(page) Then Return Nothing
        Using written As Image = Image.FromFile(page)
            ' The Using block disposes the image after its size is read, which releases the file
            ' so the next call can delete it.
            Return written.Size
        End Using
    End Function

    <Fact>
    Public Sub PrintAndPrintBySizeUseThePrinterChosen()
        Using f = Shown()
            ' cmdPrint writes page 1 at its own 240 x 180, whereas the by-size button gives 200 x
            ' 200 here and on page 3 below.
            Assert.Equal(New Size(240, 180), PrintedPage("default", AddressOf f.cmdPrint.PerformClick))
            Assert.Equal(New Size(200, 200), PrintedPage("default", AddressOf f.cmdPrintBySize.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub PrintCancelledPrintsNothing()
        Using f = Shown()
            Assert.Null(PrintedPage("default", AddressOf f.cmdPrint.PerformClick, DialogResult.Cancel))
        End Using
    End Sub

    <Fact>
    Public Sub DefaultPrinterAndBySize()
        Using f = Shown()
            ' Moving to page 3 (320 x 160) first shows that the default-printer button prints the
            ' current page.
            f.cmdBottom.PerformClick()
            Assert.Equal(New Size(320, 160), PrintedPage("default", AddressOf f.cmdDefaultPrinter.PerformClick))
            Assert.Equal(New Size(200, 200), PrintedPage("default", AddressOf f.cmdDefaultPrinterBySize.PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub SelectPrinterAndBySizePrintToTheNamedPrinter()
        Using f = Shown()
            f.txtServerName.Text = "office"
            f.txtPrinterName.Text = "laser"
            ' The page file joins server and printer names with an underscore: "office" and
            ' "laser" give office_laser.png.
            Assert.Equal(New Size(240, 180), PrintedPage("office_laser", AddressOf f.cmdSelectPrinter.PerformClick))
            Assert.Equal(New Size(200, 200), PrintedPage("office_laser", AddressOf f.cmdSelectPrinterBySize.PerformClick))
            f.txtPrinterName.Text = ""
            ' With an empty printer name no file appears under "office_", so nothing is printed.
            Assert.Null(PrintedPage("office_", AddressOf f.cmdSelectPrinter.PerformClick))
        End Using
    End Sub

End Class
