' Drives a multipage TIFF viewer control from a WinForms form. It loads a page, copies that page's
' tag values into text boxes, and passes button, dropdown and checkbox input on to the viewer's
' zoom, rotate, flip, export, print and appearance members. Two pieces of state are shared across
' handlers: the relative file path m_strFilePath, which is appended to the application startup
' folder on every call, and the current page number, which is kept as text in txtPageNo.
' Form1_Load sets that path and loads page 1, and every handler that loads a page then calls
' LoadPageInfo so the info boxes, fit and alignment follow the new page.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Display the tiff properties of a page  
    Private Sub LoadPageInfo()
        ' Refreshes everything tied to the page just loaded, so it must run after each
        ' LoadTiffPage and not before. Width and height here come from the viewer's own getters,
        ' separate from the tag-based image width and height that LoadTiffInfo fills in. Alignment
        ' and border are reapplied from the current dropdown and checkbox so each new page shows
        ' with the settings already chosen.
        txtWidth.Text = MultiTiffViewer1.GetWidth
        txtHeight.Text = MultiTiffViewer1.GetHeight

        ' Display general info of the tif page
        LoadTiffInfo()

        ' Fit the tif image to the window during image load
        MultiTiffViewer1.ZoomToFit()

        ' Set the control's alignment attribute using dropdown list
        MultiTiffViewer1.XAlign = cboAlign.SelectedIndex
        ' Display the border using checkbox
        MultiTiffViewer1.XShowBorder = chkShowBorder.Checked
    End Sub

    ' Display general info of the tif page
    Private Sub LoadTiffInfo()
        ' Text tags are copied straight into their boxes. Numeric tags use -1 to mean the tag is
        ' absent; that becomes an empty box, and any other value is shown as its number. Coded
        ' tags are turned into names by Select Case blocks.
        txtArtist.Text = MultiTiffViewer1.GetTiffArtist
        txtBitsPerSample.Text = MultiTiffViewer1.GetTiffBitsPerSample

        ' Compression is shown as its raw code, not a name; for example, a return of 5 shows "5"
        ' and a return of -1 shows nothing.
        If MultiTiffViewer1.GetTiffCompression <> -1 Then
            txtCompression.Text = MultiTiffViewer1.GetTiffCompression
        Else
            txtCompression.Text = ""
        End If

        txtCopyright.Text = MultiTiffViewer1.GetTiffCopyright
        txtDateTime.Text = MultiTiffViewer1.GetTiffDateTime
        txtDescription.Text = MultiTiffViewer1.GetTiffDescription
        txtDocumentName.Text = MultiTiffViewer1.GetTiffDocumentName
        txtEquipMake.Text = MultiTiffViewer1.GetTiffEquipMake
        txtEquipModel.Text = MultiTiffViewer1.GetTiffEquipModel

        ' Only -1, 1 and 2 have branches. A code with no case matches nothing, so the box keeps
        ' whatever text the previous page left in it. The same holds for every Select Case block
        ' below.
        Select Case MultiTiffViewer1.GetTiffFillOrder
            Case -1
                txtFillOrder.Text = ""
            Case 1
                txtFillOrder.Text = "MSB2LSB"
            Case 2
                txtFillOrder.Text = "LSB2MSB"
        End Select

        txtHostComputer.Text = MultiTiffViewer1.GetTiffHostComputer

        ' Image width and height here are tag values and may differ from the GetWidth/GetHeight
        ' values shown by LoadPageInfo.
        If MultiTiffViewer1.GetTiffImageHeight <> -1 Then
            txtImageHeight.Text = MultiTiffViewer1.GetTiffImageHeight
        Else
            txtImageHeight.Text = ""
        End If

        If MultiTiffViewer1.GetTiffImageWidth <> -1 Then
            txtImageWidth.Text = MultiTiffViewer1.GetTiffImageWidth
        Else
            txtImageWidth.Text = ""
        End If

        ' Codes 1 to 8 each get a pair of sides; for example, a return of 6 shows "Right/Top" and
        ' a return of 1 shows "Top/Left".
        Select Case MultiTiffViewer1.GetTiffOrientation
            Case -1
                txtOrientation.Text = ""
            Case 1
                txtOrientation.Text = "Top/Left"
            Case 2
                txtOrientation.Text = "Top/Right"
            Case 3
                txtOrientation.Text = "Bottom/Right"
            Case 4
                txtOrientation.Text = "Bottom/Left"
            Case 5
                txtOrientation.Text = "Left/Top"
            Case 6
                txtOrientation.Text = "Right/Top"
            Case 7
                txtOrientation.Text = "Right/Bottom"
            Case 8
                txtOrientation.Text = "Left/Bottom"
        End Select

        txtPageName.Text = MultiTiffViewer1.GetTiffPageName
        If MultiTiffViewer1.GetTiffPageNumber <> -1 Then
            txtPageNumber.Text = MultiTiffViewer1.GetTiffPageNumber
        Else
            txtPageNumber.Text = ""
        End If

        ' Code 7 has no branch, so a page returning 7 keeps the previous page's text, like any
        ' other unlisted code.
        Select Case MultiTiffViewer1.GetTiffPhotoMetric
            Case -1
                txtPhotoMetric.Text = ""
            Case 0
                txtPhotoMetric.Text = "MINISWHITE"
            Case 1
                txtPhotoMetric.Text = "MINISBLACK"
            Case 2
                txtPhotoMetric.Text = "RGB"
            Case 3
                txtPhotoMetric.Text = "PALETTE"
            Case 4
                txtPhotoMetric.Text = "MASK"
            Case 5
                txtPhotoMetric.Text = "SEPARATED"
            Case 6
                txtPhotoMetric.Text = "YCBCR"
            Case 8
                txtPhotoMetric.Text = "CIELAB"
            Case 9
                txtPhotoMetric.Text = "ICCLAB"
            Case 10
                txtPhotoMetric.Text = "ITULAB"
        End Select

        Select Case MultiTiffViewer1.GetTiffPlanarConfig
            Case -1
                txtPlanarConfig.Text = ""
            Case 1
                txtPlanarConfig.Text = "CONTIG"
            Case 2
                txtPlanarConfig.Text = "SEPARATE"
        End Select

        If MultiTiffViewer1.GetTiffPredictor <> -1 Then
            txtPredictor.Text = MultiTiffViewer1.GetTiffPredictor
        Else
            txtPredictor.Text = ""
        End If

        Select Case MultiTiffViewer1.GetTiffResolutionUnit
            Case -1
                txtResolutionUnit.Text = ""
            Case 1
                txtResolutionUnit.Text = "NONE"
            Case 2
                txtResolutionUnit.Text = "INCH"
            Case 3
                txtResolutionUnit.Text = "CENTIMETER"
        End Select

        If MultiTiffViewer1.GetTiffRowsPerStrip <> -1 Then
            txtRowsPerStrip.Text = MultiTiffViewer1.GetTiffRowsPerStrip
        Else
            txtRowsPerStrip.Text = ""
        End If

        If MultiTiffViewer1.GetTiffSamplesPerPixel <> -1 Then
            txtSamplesPerPixel.Text = MultiTiffViewer1.GetTiffSamplesPerPixel
        Else
            txtSamplesPerPixel.Text = ""
        End If

        txtSoftwareUsed.Text = MultiTiffViewer1.GetTiffSoftwareUsed

        ' Zero is a real value here and shows "ZERO"; only -1 blanks the box.
        Select Case MultiTiffViewer1.GetTiffSubfileType
            Case -1
                txtSubfileType.Text = ""
            Case 0
                txtSubfileType.Text = "ZERO"
            Case 1
                txtSubfileType.Text = "REDUCEDIMAGE"
            Case 2
                txtSubfileType.Text = "PAGE"
            Case 3
                txtSubfileType.Text = "MASK"
        End Select

        txtTitle.Text = MultiTiffViewer1.GetTiffTitle

        ' Position and resolution use the same -1 test. Any other value, including 0, is written
        ' as a number.
        If MultiTiffViewer1.GetTiffXPos <> -1 Then
            txtXPos.Text = MultiTiffViewer1.GetTiffXPos
        Else
            txtXPos.Text = ""
        End If

        If MultiTiffViewer1.GetTiffXResolution <> -1 Then
            txtXResolution.Text = MultiTiffViewer1.GetTiffXResolution
        Else
            txtXResolution.Text = ""
        End If

        If MultiTiffViewer1.GetTiffYPos <> -1 Then
            txtYPos.Text = MultiTiffViewer1.GetTiffYPos
        Else
            txtYPos.Text = ""
        End If

        If MultiTiffViewer1.GetTiffYResolution <> -1 Then
            txtYResolution.Text = MultiTiffViewer1.GetTiffYResolution
        Else
            txtYResolution.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Loads whatever number is typed, with no clamping against the page count, unlike Prev and
    ''' Next. CInt throws on text that is not numeric, such as "abc", before the viewer is called.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        MultiTiffViewer1.LoadTiffPage(Application.StartupPath & m_strFilePath, CInt(txtPageNo.Text))
        LoadPageInfo()
    End Sub


    Private Sub cmdTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTop.Click
        ' The box is set first, so the load and any later export both read page 1 from it.
        txtPageNo.Text = 1
        MultiTiffViewer1.LoadTiffPage(Application.StartupPath & m_strFilePath, CInt(txtPageNo.Text))
        LoadPageInfo()
    End Sub

    Private Sub cmdPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        ' Under late binding the text is converted to a number for the comparison and the
        ' subtraction. So "3" becomes 2, while "1", "0" or a negative value becomes 1; text that
        ' is not numeric throws here.
        If txtPageNo.Text > 1 Then
            txtPageNo.Text = txtPageNo.Text - 1
        Else
            txtPageNo.Text = 1
        End If

        MultiTiffViewer1.LoadTiffPage(Application.StartupPath & m_strFilePath, CInt(txtPageNo.Text))
        LoadPageInfo()
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Dim iTotalPage As Integer

        ' The page count is re-read from the file on each click rather than parsed from
        ' lblTotalPage, so the upper bound follows the file on disk.
        iTotalPage = MultiTiffViewer1.GetTiffPageCount(Application.StartupPath & m_strFilePath)

        ' With 5 pages, "3" becomes 4, while "5" or a typed "9" is clamped to 5. The addition is
        ' numeric, because the text is converted before 1 is added.
        If txtPageNo.Text < iTotalPage Then
            txtPageNo.Text = txtPageNo.Text + 1
        Else
            txtPageNo.Text = iTotalPage
        End If

        MultiTiffViewer1.LoadTiffPage(Application.StartupPath & m_strFilePath, CInt(txtPageNo.Text))
        LoadPageInfo()
    End Sub

    Private Sub cmdBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBottom.Click
        Dim iTotalPage As Integer
        ' Jumps to the last page by reading the count from the file and writing it into the page
        ' box before loading, so the box and the displayed page agree.
        iTotalPage = MultiTiffViewer1.GetTiffPageCount(Application.StartupPath & m_strFilePath)
        txtPageNo.Text = iTotalPage
        MultiTiffViewer1.LoadTiffPage(Application.StartupPath & m_strFilePath, CInt(txtPageNo.Text))
        LoadPageInfo()
    End Sub

    ' Examples 1(Bitmap format) of how to export a tif page to another image file format 
    Private Sub cmdBMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBMP.Click
        ' Exports the page number currently in the text box, which may differ from the displayed
        ' page if a new number was typed without pressing Go. The target name is passed without an
        ' extension; the message assumes the extension matches the format string.
        MultiTiffViewer1.ExportTiffPage(Application.StartupPath & m_strFilePath, "c:\tmpmulti", "BMP", CInt(txtPageNo.Text))
        MsgBox("Export c:\tmpmulti.bmp is Completed!")
    End Sub

    ' Examples 2(GIF format) of how to export a tif page to another image file format 
    Private Sub cmdGIF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGIF.Click
        ' Same call as the bitmap export; only the format string and the message change.
        MultiTiffViewer1.ExportTiffPage(Application.StartupPath & m_strFilePath, "c:\tmpmulti", "GIF", CInt(txtPageNo.Text))
        MsgBox("Export c:\tmpmulti.gif is Completed!")
    End Sub

    ' Examples 3(JPEG format) of how to export a tif page to another image file format 
    Private Sub cmdJPG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJPG.Click
        MultiTiffViewer1.ExportTiffPage(Application.StartupPath & m_strFilePath, "c:\tmpmulti", "JPG", CInt(txtPageNo.Text))
        MsgBox("Export c:\tmpmulti.jpg is Completed!")
    End Sub

    ' Examples 4(PNG format) of how to export a tif page to another image file format 
    Private Sub cmdPNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPNG.Click
        MultiTiffViewer1.ExportTiffPage(Application.StartupPath & m_strFilePath, "c:\tmpmulti", "PNG", CInt(txtPageNo.Text))
        MsgBox("Export c:\tmpmulti.png is Completed!")
    End Sub

    ' Examples 5(TIF format) of how to export a tif page to another image file format 
    Private Sub cmdTIF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTIF.Click
        MultiTiffViewer1.ExportTiffPage(Application.StartupPath & m_strFilePath, "c:\tmpmulti", "TIF", CInt(txtPageNo.Text))
        MsgBox("Export c:\tmpmulti.tif is Completed!")
    End Sub

    ''' <summary>
    ''' Fills both dropdowns before loading the file; each item's position matches the number at the
    ''' start of its text, so a selected index can be passed to the viewer unchanged.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initialize the items of combo box cboAlign
        cboAlign.Items.Add("0 - None")
        cboAlign.Items.Add("1 - Top")
        cboAlign.Items.Add("2 - Top Left")
        cboAlign.Items.Add("3 - Top Right")
        cboAlign.Items.Add("4 - Center")
        cboAlign.Items.Add("5 - Bottom")
        cboAlign.Items.Add("6 - Bottom Left")
        cboAlign.Items.Add("7 - Bottom Right")
        ' Index 4 is "4 - Center". Assigning it raises SelectedIndexChanged, which applies the
        ' alignment to the viewer before any page is loaded.
        cboAlign.SelectedIndex = 4

        ' Initialize the items of combo box cboBackStyle
        cboBackStyle.Items.Add("0 - Solid")
        cboBackStyle.Items.Add("1 - Horizontal")
        cboBackStyle.Items.Add("2 - Vertical")
        cboBackStyle.Items.Add("3 - Forward Diagonal")
        cboBackStyle.Items.Add("4 - Backward Diagonal")
        cboBackStyle.Items.Add("5 - Cross")
        cboBackStyle.Items.Add("6 - Diagonal Cross")
        cboBackStyle.Items.Add("7 - 5 Percent")
        cboBackStyle.Items.Add("8 - 10 Percent")
        cboBackStyle.Items.Add("9 - 20 Percent")
        cboBackStyle.Items.Add("10 - 25 Percent")
        cboBackStyle.Items.Add("11 - 30 Percent")
        cboBackStyle.Items.Add("12 - 40 Percent")
        cboBackStyle.Items.Add("13 - 50 Percent")
        cboBackStyle.Items.Add("14 - 60 Percent")
        cboBackStyle.Items.Add("15 - 70 Percent")
        cboBackStyle.Items.Add("16 - 75 Percent")
        cboBackStyle.Items.Add("17 - 80 Percent")
        cboBackStyle.Items.Add("18 - 90 Percent")
        cboBackStyle.Items.Add("19 - Light Downward Diagonal")
        cboBackStyle.Items.Add("20 - Light Upward Diagonal")
        cboBackStyle.Items.Add("21 - Dark Downward Diagonal")
        cboBackStyle.Items.Add("22 - Dark Upward Diagonal")
        cboBackStyle.Items.Add("23 - Wide Downward Diagonal")
        cboBackStyle.Items.Add("24 - Wide Upward Diagonal")
        cboBackStyle.Items.Add("25 - Light Vertical")
        cboBackStyle.Items.Add("26 - Light Horizontal")
        cboBackStyle.Items.Add("27 - Narrow Vertical")
        cboBackStyle.Items.Add("28 - Narrow Horizontal")
        cboBackStyle.Items.Add("29 - Dark Vertical")
        cboBackStyle.Items.Add("30 - Dark Horizontal")
        cboBackStyle.Items.Add("31 - Dashed Downward Diagonal")
        cboBackStyle.Items.Add("32 - Dashed Upward Diagonal")
        cboBackStyle.Items.Add("33 - Dashed Horizontal")
        cboBackStyle.Items.Add("34 - Dashed Vertical")
        cboBackStyle.Items.Add("35 - Small Confetti")
        cboBackStyle.Items.Add("36 - Large Confetti")
        cboBackStyle.Items.Add("37 - Zig Zag")
        cboBackStyle.Items.Add("38 - Wave")
        cboBackStyle.Items.Add("39 - Diagonal Brick")
        cboBackStyle.Items.Add("40 - Horizontal Brick")
        cboBackStyle.Items.Add("41 - Weave")
        cboBackStyle.Items.Add("42 - Plaid")
        cboBackStyle.Items.Add("43 - Divot")
        cboBackStyle.Items.Add("44 - Dotted Grid")
        cboBackStyle.Items.Add("45 - Dotted Diamond")
        cboBackStyle.Items.Add("46 - Shingle")
        cboBackStyle.Items.Add("47 - Trellis")
        cboBackStyle.Items.Add("48 - Sphere")
        cboBackStyle.Items.Add("49 - Small Grid")
        cboBackStyle.Items.Add("50 - Small Checker Board")
        cboBackStyle.Items.Add("51 - Large Checker Board")
        cboBackStyle.Items.Add("52 - Outlined Diamond")
        cboBackStyle.Items.Add("53 - Solid Diamond")
        ' Index 0 is "0 - Solid". This assignment also raises SelectedIndexChanged, which sets
        ' XBackStyle.
        cboBackStyle.SelectedIndex = 0

        ' This must be set before the first load, because every handler builds the full path as
        ' StartupPath plus this value. The leading backslash supplies the separator, since
        ' StartupPath is given without a trailing one.
        m_strFilePath = "\Multipage.tiff"
        ' Load the first page of the tif image
        MultiTiffViewer1.LoadTiffPage(Application.StartupPath & m_strFilePath, 1)
        ' The total is shown once per load. Nothing else reads this label; Next and Bottom ask the
        ' viewer for the count again.
        lblTotalPage.Text = MultiTiffViewer1.GetTiffPageCount(Application.StartupPath & m_strFilePath)
        ' The page is kept as text. The navigation and export handlers read the current page from
        ' this box, so it must hold the page just loaded before LoadPageInfo runs.
        txtPageNo.Text = 1

        LoadPageInfo()
    End Sub

    Private Sub cmdVFlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVFlip.Click
        ' The Boolean is the only difference between the two flip handlers: True here, False in
        ' cmdHFlip_Click.
        MultiTiffViewer1.Flip(True)
    End Sub

    ''' <summary>
    ''' This fires on every change, including the initial assignment in Form1_Load. LoadPageInfo
    ''' also reapplies the same index after each page load.
    ''' </summary>
    Private Sub cboAlign_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAlign.SelectedIndexChanged
        ' Set the control's alignment attribute using dropdown list
        MultiTiffViewer1.XAlign = cboAlign.SelectedIndex
    End Sub

    ''' <summary>
    ''' ColorDialog1 is shared with the fore and back color buttons, so it opens showing the last
    ''' color picked by any of them. Cancel leaves the viewer unchanged.
    ''' </summary>
    Private Sub cmdBorderColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBorderColor.Click
        'Open a ColorDialog to choose color of border
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            'Set the color of border in the viewer control
            MultiTiffViewer1.XBorderColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' Sets XShowBorder to match the checkbox; LoadPageInfo reads the same checkbox after each page
    ''' load.
    ''' </summary>
    Private Sub chkShowBorder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowBorder.CheckedChanged
        'Determine whether show the border in the viewer control
        If chkShowBorder.Checked Then
            MultiTiffViewer1.XShowBorder = True
        Else
            MultiTiffViewer1.XShowBorder = False
        End If
    End Sub

    ''' <summary>
    ''' Cancel leaves ForeColor unchanged; OK assigns the color the shared dialog holds.
    ''' </summary>
    Private Sub cmdForeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForeColor.Click
        'Open a ColorDialog to choose foreground color
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            'Set the foreground color in the viewer control
            MultiTiffViewer1.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub cmdBackColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackColor.Click
        'Open a ColorDialog to choose background color
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            'Set the background color in the viewer control
            MultiTiffViewer1.BackColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' The index is passed straight through, so "12 - 40 Percent" sends 12.
    ''' </summary>
    Private Sub cboBackStyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBackStyle.SelectedIndexChanged
        'Set display mode in the viewer control
        MultiTiffViewer1.XBackStyle = cboBackStyle.SelectedIndex
    End Sub

    Private Sub cmdCopyToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopyToClipboard.Click
        MultiTiffViewer1.CopyToClipboard()
    End Sub

    ''' <summary>
    ''' Zoom takes no argument, so the factor is set on XZoomValue before the call. Zoom in and zoom
    ''' out differ only in that value.
    ''' </summary>
    Private Sub cmdZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomIn.Click
        ' Enlarge the image by 1.25 times
        MultiTiffViewer1.XZoomValue = 1.25
        MultiTiffViewer1.Zoom()
    End Sub

    Private Sub cmdZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomOut.Click
        ' Shrink the image by 0.75 times
        MultiTiffViewer1.XZoomValue = 0.75
        MultiTiffViewer1.Zoom()
    End Sub

    ''' <summary>
    ''' This is the same fit that LoadPageInfo applies automatically after every page load.
    ''' </summary>
    Private Sub cmdZoomToFit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomToFit.Click
        ' Fit the tif image to the window
        MultiTiffViewer1.ZoomToFit()
    End Sub

    Private Sub cmdZoomByWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomByWidth.Click
        ' Fit the tif image to the window by width
        MultiTiffViewer1.ZoomToFitByWidth()
    End Sub

    Private Sub cmdZoomByHeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoomByHeight.Click
        ' Fit the tif image to the window by height
        MultiTiffViewer1.ZoomToFitByHeight()
    End Sub

    Private Sub cmdFitToWindow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFitToWindow.Click
        ' Fit the window to the tif image
        MultiTiffViewer1.FitToWindow()
    End Sub

    Private Sub cmdRotate90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotate90.Click
        ' Rotate the tif image right 90 degree
        MultiTiffViewer1.Rotate90()
    End Sub

    Private Sub cmdRotate180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotate180.Click
        ' Rotate the tif image right 180 degree
        MultiTiffViewer1.Rotate180()
    End Sub

    Private Sub cmdRotate270_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRotate270.Click
        ' Rotate the tif image right 270 degree
        MultiTiffViewer1.Rotate270()
    End Sub

    ''' <summary>
    ''' Passes False where cmdVFlip_Click passes True.
    ''' </summary>
    Private Sub cmdHFlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHFlip.Click
        MultiTiffViewer1.Flip(False)
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' Print the image
        MultiTiffViewer1.PrintImage()
    End Sub

    ''' <summary>
    ''' The same 200, 200 pair is hard-coded in every by-size print handler, so changing one does
    ''' not change the others.
    ''' </summary>
    Private Sub cmdPrintBySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintBySize.Click
        ' Print the image by size
        MultiTiffViewer1.PrintImageBySize(200, 200)
    End Sub

    Private Sub cmdDefaultPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefaultPrinter.Click
        ' Print to default printer
        MultiTiffViewer1.PrintToDefaultPrinter()
    End Sub

    Private Sub cmdDefaultPrinterBySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefaultPrinterBySize.Click
        ' Print to default printer
        MultiTiffViewer1.PrintToDefaultPrinterBySize(200, 200)
    End Sub

    ''' <summary>
    ''' An empty printer name returns without printing. The server name is not checked and is passed
    ''' as typed, even when it is empty.
    ''' </summary>
    Private Sub cmdSelectPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectPrinter.Click
        Dim PrinterName As String

        ' Read the printer name that you select
        PrinterName = txtPrinterName.Text
        If PrinterName.Length = 0 Then
            Return
        End If

        ' Print to selected printer
        MultiTiffViewer1.PrintToPrintServer(txtServerName.Text, txtPrinterName.Text)
    End Sub

    ''' <summary>
    ''' The same guard as cmdSelectPrinter_Click applies; only the call adds the fixed 200, 200
    ''' size.
    ''' </summary>
    Private Sub cmdSelectPrinterBySize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectPrinterBySize.Click
        Dim PrinterName As String

        ' Read the printer name that you select
        PrinterName = txtPrinterName.Text
        If PrinterName.Length = 0 Then
            Return
        End If

        ' Print to selected printer
        MultiTiffViewer1.PrintToPrintServerBySize(txtServerName.Text, txtPrinterName.Text, 200, 200)
    End Sub

    ''' <summary>
    ''' Reloads the same file from page 1, resetting the page box and total. These are the same
    ''' steps Form1_Load ends with, without refilling the dropdowns.
    ''' </summary>
    Private Sub cmdLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoad.Click
        m_strFilePath = "\Multipage.tiff"
        ' Load the first page of the tif image
        MultiTiffViewer1.LoadTiffPage(Application.StartupPath & m_strFilePath, 1)
        lblTotalPage.Text = MultiTiffViewer1.GetTiffPageCount(Application.StartupPath & m_strFilePath)
        txtPageNo.Text = 1

        LoadPageInfo()
    End Sub

    ''' <summary>
    ''' Validated fires only after the box loses focus and passes validation, so the width changes
    ''' when the user leaves the field, not on each keystroke.
    ''' </summary>
    Private Sub txtBorderWidth_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBorderWidth.Validated
        '  Set the border width of the image
        MultiTiffViewer1.XBorderWidth = txtBorderWidth.Text
    End Sub

End Class
