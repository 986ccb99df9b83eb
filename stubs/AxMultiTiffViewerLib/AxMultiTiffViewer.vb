' Stand-in for the ActiveX multi-page TIFF viewer control and its Windows Forms wrapper
' (AxMultiTiffViewerLib.AxMultiTiffViewer). The real control needs Windows and COM, which this
' machine lacks, and AxHost can't host a control on Mono, so this is a plain Control with the
' members Form1 calls. Pages are decoded by GDI+ and their tags read with LibTiff.NET.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms
Imports BitMiracle.LibTiff.Classic

Namespace AxMultiTiffViewerLib

    Public Class AxMultiTiffViewer
        Inherits System.Windows.Forms.Control

        ' XPTitle, the Windows title tag, as UTF-16 text
        Private Const TagXPTitle As Integer = 40091

        Private Shared ReadOnly s_tagsRead As Integer() = {TiffTag.ARTIST, TiffTag.BITSPERSAMPLE, TiffTag.COMPRESSION, TiffTag.COPYRIGHT, TiffTag.DATETIME, TiffTag.IMAGEDESCRIPTION, TiffTag.DOCUMENTNAME, TiffTag.MAKE, TiffTag.MODEL, TiffTag.FILLORDER, TiffTag.HOSTCOMPUTER, TiffTag.IMAGELENGTH, TiffTag.IMAGEWIDTH, TiffTag.ORIENTATION, TiffTag.PAGENAME, TiffTag.PAGENUMBER, TiffTag.PHOTOMETRIC, TiffTag.PLANARCONFIG, TiffTag.PREDICTOR, TiffTag.RESOLUTIONUNIT, TiffTag.ROWSPERSTRIP, TiffTag.SAMPLESPERPIXEL, TiffTag.SOFTWARE, TiffTag.SUBFILETYPE, TiffTag.XPOSITION, TiffTag.XRESOLUTION, TiffTag.YPOSITION, TiffTag.YRESOLUTION, TagXPTitle}

        Private m_image As Bitmap
        Private m_tags As New Dictionary(Of Integer, FieldValue())
        Private m_zoom As Double = 1.0
        Private m_align As Integer
        Private m_backStyle As Integer
        Private m_borderWidth As Integer = 1
        Private m_showBorder As Boolean
        Private m_borderColor As Color = Color.Black
        Private m_zoomValue As Double = 1.0

        Shared Sub New()
            Tiff.SetErrorHandler(New SilentErrorHandler)
        End Sub

        Public Sub New()
            Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property XAlign() As Integer
            Get
                Return m_align
            End Get
            Set(ByVal Value As Integer)
                m_align = Value
                Me.Invalidate()
            End Set
        End Property

        Public Property XBackStyle() As Integer
            Get
                Return m_backStyle
            End Get
            Set(ByVal Value As Integer)
                m_backStyle = Value
                Me.Invalidate()
            End Set
        End Property

        Public Property XBorderWidth() As Integer
            Get
                Return m_borderWidth
            End Get
            Set(ByVal Value As Integer)
                m_borderWidth = Value
                Me.Invalidate()
            End Set
        End Property

        Public Property XShowBorder() As Boolean
            Get
                Return m_showBorder
            End Get
            Set(ByVal Value As Boolean)
                m_showBorder = Value
                Me.Invalidate()
            End Set
        End Property

        Public Property XBorderColor() As Color
            Get
                Return m_borderColor
            End Get
            Set(ByVal Value As Color)
                m_borderColor = Value
                Me.Invalidate()
            End Set
        End Property

        Public Property XZoomValue() As Double
            Get
                Return m_zoomValue
            End Get
            Set(ByVal Value As Double)
                m_zoomValue = Value
            End Set
        End Property

        ' Files are read through a FileStream, so that MONO_IOMAP maps the backslash in the path
        Private Shared Function OpenTiff(ByVal FilePath As String, ByVal Stream As FileStream) As Tiff
            Return Tiff.ClientOpen(FilePath, "r", Stream, New TiffStream)
        End Function

        ' Page Page (1-based) of the TIFF in Stream, or Nothing when it has no such page
        Private Shared Function ReadPage(ByVal Stream As Stream, ByVal Page As Integer) As Bitmap
            Using img As Image = Image.FromStream(Stream)
                If Page < 1 OrElse Page > img.GetFrameCount(FrameDimension.Page) Then Return Nothing
                img.SelectActiveFrame(FrameDimension.Page, Page - 1)
                Return New Bitmap(img)
            End Using
        End Function

        Public Function GetTiffPageCount(ByVal FilePath As String) As Integer
            Try
                Using fs As New FileStream(FilePath, FileMode.Open, FileAccess.Read)
                    Using tif As Tiff = OpenTiff(FilePath, fs)
                        If tif Is Nothing Then Return 0
                        Return tif.NumberOfDirectories()
                    End Using
                End Using
            Catch ex As Exception
                Return 0
            End Try
        End Function

        Public Sub LoadTiffPage(ByVal FilePath As String, ByVal Page As Integer)
            SetImage(Nothing)
            m_tags.Clear()
            m_zoom = 1.0
            Try
                Using fs As New FileStream(FilePath, FileMode.Open, FileAccess.Read)
                    Dim bmp As Bitmap = ReadPage(fs, Page)
                    If bmp Is Nothing Then Return
                    SetImage(bmp)
                    fs.Position = 0
                    Using tif As Tiff = OpenTiff(FilePath, fs)
                        tif.SetDirectory(CShort(Page - 1))
                        For Each tag As Integer In s_tagsRead
                            Dim value As FieldValue() = tif.GetField(CType(tag, TiffTag))
                            If value IsNot Nothing Then m_tags(tag) = value
                        Next
                    End Using
                End Using
            Catch ex As Exception
                SetImage(Nothing)
                m_tags.Clear()
            End Try
        End Sub

        Private Sub SetImage(ByVal Value As Bitmap)
            If m_image IsNot Nothing Then m_image.Dispose()
            m_image = Value
            Me.Invalidate()
        End Sub

        Public Function GetWidth() As Integer
            If m_image Is Nothing Then Return 0
            Return m_image.Width
        End Function

        Public Function GetHeight() As Integer
            If m_image Is Nothing Then Return 0
            Return m_image.Height
        End Function

        Private Function TagText(ByVal Tag As TiffTag) As String
            If Not m_tags.ContainsKey(Tag) Then Return ""
            Return m_tags(Tag)(0).ToString().TrimEnd(ChrW(0))
        End Function

        Private Function TagNumber(ByVal Tag As TiffTag) As Integer
            If Not m_tags.ContainsKey(Tag) Then Return -1
            Select Case m_tags(Tag)(0).Value.GetType()
                Case GetType(Single), GetType(Double)
                    Return CInt(m_tags(Tag)(0).ToDouble())
            End Select
            Return m_tags(Tag)(0).ToInt()
        End Function

        Public Function GetTiffArtist() As String
            Return TagText(TiffTag.ARTIST)
        End Function

        Public Function GetTiffBitsPerSample() As String
            If Not m_tags.ContainsKey(TiffTag.BITSPERSAMPLE) Then Return ""
            Return CStr(TagNumber(TiffTag.BITSPERSAMPLE))
        End Function

        Public Function GetTiffCompression() As Integer
            Return TagNumber(TiffTag.COMPRESSION)
        End Function

        Public Function GetTiffCopyright() As String
            Return TagText(TiffTag.COPYRIGHT)
        End Function

        Public Function GetTiffDateTime() As String
            Return TagText(TiffTag.DATETIME)
        End Function

        Public Function GetTiffDescription() As String
            Return TagText(TiffTag.IMAGEDESCRIPTION)
        End Function

        Public Function GetTiffDocumentName() As String
            Return TagText(TiffTag.DOCUMENTNAME)
        End Function

        Public Function GetTiffEquipMake() As String
            Return TagText(TiffTag.MAKE)
        End Function

        Public Function GetTiffEquipModel() As String
            Return TagText(TiffTag.MODEL)
        End Function

        Public Function GetTiffFillOrder() As Short
            Return CShort(TagNumber(TiffTag.FILLORDER))
        End Function

        Public Function GetTiffHostComputer() As String
            Return TagText(TiffTag.HOSTCOMPUTER)
        End Function

        Public Function GetTiffImageHeight() As Integer
            Return TagNumber(TiffTag.IMAGELENGTH)
        End Function

        Public Function GetTiffImageWidth() As Integer
            Return TagNumber(TiffTag.IMAGEWIDTH)
        End Function

        Public Function GetTiffOrientation() As Short
            Return CShort(TagNumber(TiffTag.ORIENTATION))
        End Function

        Public Function GetTiffPageName() As String
            Return TagText(TiffTag.PAGENAME)
        End Function

        Public Function GetTiffPageNumber() As Integer
            Return TagNumber(TiffTag.PAGENUMBER)
        End Function

        Public Function GetTiffPhotoMetric() As Integer
            Return TagNumber(TiffTag.PHOTOMETRIC)
        End Function

        Public Function GetTiffPlanarConfig() As Short
            Return CShort(TagNumber(TiffTag.PLANARCONFIG))
        End Function

        Public Function GetTiffPredictor() As Short
            Return CShort(TagNumber(TiffTag.PREDICTOR))
        End Function

        Public Function GetTiffResolutionUnit() As Short
            Return CShort(TagNumber(TiffTag.RESOLUTIONUNIT))
        End Function

        Public Function GetTiffRowsPerStrip() As Integer
            Return TagNumber(TiffTag.ROWSPERSTRIP)
        End Function

        Public Function GetTiffSamplesPerPixel() As Integer
            Return TagNumber(TiffTag.SAMPLESPERPIXEL)
        End Function

        Public Function GetTiffSoftwareUsed() As String
            Return TagText(TiffTag.SOFTWARE)
        End Function

        ' 0, 1 (reduced image), 2 (page) or 3 (mask) from the NewSubfileType bits
        Public Function GetTiffSubfileType() As Integer
            Dim bits As Integer = TagNumber(TiffTag.SUBFILETYPE)
            If bits = -1 Then Return -1
            If (bits And 1) <> 0 Then Return 1
            If (bits And 2) <> 0 Then Return 2
            If (bits And 4) <> 0 Then Return 3
            Return 0
        End Function

        Public Function GetTiffTitle() As String
            If Not m_tags.ContainsKey(TagXPTitle) Then Return ""
            Dim value As FieldValue() = m_tags(TagXPTitle)
            Return System.Text.Encoding.Unicode.GetString(value(value.Length - 1).GetBytes()).TrimEnd(ChrW(0))
        End Function

        Public Function GetTiffXPos() As Integer
            Return TagNumber(TiffTag.XPOSITION)
        End Function

        Public Function GetTiffXResolution() As Integer
            Return TagNumber(TiffTag.XRESOLUTION)
        End Function

        Public Function GetTiffYPos() As Integer
            Return TagNumber(TiffTag.YPOSITION)
        End Function

        Public Function GetTiffYResolution() As Integer
            Return TagNumber(TiffTag.YRESOLUTION)
        End Function

        ' The image at the current zoom, placed by XAlign
        Private Function ImageBounds() As Rectangle
            Dim w As Integer = CInt(m_image.Width * m_zoom)
            Dim h As Integer = CInt(m_image.Height * m_zoom)
            Dim cw As Integer = Me.ClientSize.Width
            Dim ch As Integer = Me.ClientSize.Height
            Select Case m_align
                Case 1
                    Return New Rectangle((cw - w) \ 2, 0, w, h)
                Case 3
                    Return New Rectangle(cw - w, 0, w, h)
                Case 4
                    Return New Rectangle((cw - w) \ 2, (ch - h) \ 2, w, h)
                Case 5
                    Return New Rectangle((cw - w) \ 2, ch - h, w, h)
                Case 6
                    Return New Rectangle(0, ch - h, w, h)
                Case 7
                    Return New Rectangle(cw - w, ch - h, w, h)
            End Select
            Return New Rectangle(0, 0, w, h)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If m_backStyle = 0 Then
                e.Graphics.Clear(Me.BackColor)
            Else
                Using brush As New HatchBrush(CType(m_backStyle - 1, HatchStyle), Me.ForeColor, Me.BackColor)
                    e.Graphics.FillRectangle(brush, Me.ClientRectangle)
                End Using
            End If
            If m_image Is Nothing Then Return
            Dim bounds As Rectangle = ImageBounds()
            If m_showBorder AndAlso m_borderWidth > 0 Then
                Dim frame As Rectangle = bounds
                frame.Inflate(m_borderWidth, m_borderWidth)
                Using brush As New SolidBrush(m_borderColor)
                    e.Graphics.FillRectangle(brush, frame)
                End Using
            End If
            e.Graphics.InterpolationMode = InterpolationMode.NearestNeighbor
            e.Graphics.PixelOffsetMode = PixelOffsetMode.Half
            e.Graphics.DrawImage(m_image, bounds)
        End Sub

        Protected Overrides Sub OnForeColorChanged(ByVal e As EventArgs)
            MyBase.OnForeColorChanged(e)
            Me.Invalidate()
        End Sub

        Protected Overrides Sub OnBackColorChanged(ByVal e As EventArgs)
            MyBase.OnBackColorChanged(e)
            Me.Invalidate()
        End Sub

        Private Sub SetZoom(ByVal Value As Double)
            m_zoom = Value
            Me.Invalidate()
        End Sub

        Public Sub Zoom()
            SetZoom(m_zoom * m_zoomValue)
        End Sub

        Public Sub ZoomToFit()
            If m_image Is Nothing Then Return
            SetZoom(Math.Min(Me.ClientSize.Width / m_image.Width, Me.ClientSize.Height / m_image.Height))
        End Sub

        Public Sub ZoomToFitByWidth()
            If m_image Is Nothing Then Return
            SetZoom(Me.ClientSize.Width / m_image.Width)
        End Sub

        Public Sub ZoomToFitByHeight()
            If m_image Is Nothing Then Return
            SetZoom(Me.ClientSize.Height / m_image.Height)
        End Sub

        Public Sub FitToWindow()
            If m_image Is Nothing Then Return
            Me.ClientSize = New Size(CInt(m_image.Width * m_zoom), CInt(m_image.Height * m_zoom))
        End Sub

        Private Sub Turn(ByVal How As RotateFlipType)
            If m_image Is Nothing Then Return
            ' Turned in a copy: libgdiplus keeps painting a drawn bitmap as it was before a flip
            Dim turned As Bitmap = CType(m_image.Clone(), Bitmap)
            turned.RotateFlip(How)
            SetImage(turned)
        End Sub

        Public Sub Rotate90()
            Turn(RotateFlipType.Rotate90FlipNone)
        End Sub

        Public Sub Rotate180()
            Turn(RotateFlipType.Rotate180FlipNone)
        End Sub

        Public Sub Rotate270()
            Turn(RotateFlipType.Rotate270FlipNone)
        End Sub

        Public Sub Flip(ByVal Vertically As Boolean)
            If Vertically Then
                Turn(RotateFlipType.RotateNoneFlipY)
            Else
                Turn(RotateFlipType.RotateNoneFlipX)
            End If
        End Sub

        Public Sub CopyToClipboard()
            If m_image Is Nothing Then Return
            Clipboard.SetImage(m_image)
        End Sub

        Public Function ExportTiffPage(ByVal SourcePath As String, ByVal DestinationPath As String, ByVal Type As String, ByVal Page As Integer) As Boolean
            Dim format As ImageFormat
            Select Case Type.ToLower()
                Case "bmp"
                    format = ImageFormat.Bmp
                Case "gif"
                    format = ImageFormat.Gif
                Case "jpg"
                    format = ImageFormat.Jpeg
                Case "png"
                    format = ImageFormat.Png
                Case "tif"
                    format = ImageFormat.Tiff
                Case Else
                    Return False
            End Select
            Try
                Using fs As New FileStream(SourcePath, FileMode.Open, FileAccess.Read)
                    Using bmp As Bitmap = ReadPage(fs, Page)
                        If bmp Is Nothing Then Return False
                        bmp.Save(DestinationPath & "." & Type.ToLower(), format)
                    End Using
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ' The shown image at its own size, or scaled to Width x Height, to the named printer
        Private Function PrintTo(ByVal PrinterName As String, ByVal Width As Integer, ByVal Height As Integer) As Boolean
            If m_image Is Nothing Then Return False
            If Width = 0 Then Return TempFolderPrinter.PrintPage(PrinterName, m_image)
            Using page As New Bitmap(m_image, Width, Height)
                Return TempFolderPrinter.PrintPage(PrinterName, page)
            End Using
        End Function

        ' The printer chosen in the standard print dialog; an empty name is the default printer
        Private Function PrintWithDialog(ByVal Width As Integer, ByVal Height As Integer) As Boolean
            Using dialog As New PrintDialog
                If dialog.ShowDialog() <> DialogResult.OK Then Return False
                Dim name As String = dialog.PrinterSettings.PrinterName
                If String.IsNullOrEmpty(name) Then name = TempFolderPrinter.DefaultPrinter
                Return PrintTo(name, Width, Height)
            End Using
        End Function

        Public Function PrintImage() As Boolean
            Return PrintWithDialog(0, 0)
        End Function

        Public Function PrintImageBySize(ByVal Width As Integer, ByVal Height As Integer) As Boolean
            Return PrintWithDialog(Width, Height)
        End Function

        Public Function PrintToDefaultPrinter() As Boolean
            Return PrintTo(TempFolderPrinter.DefaultPrinter, 0, 0)
        End Function

        Public Function PrintToDefaultPrinterBySize(ByVal Width As Integer, ByVal Height As Integer) As Boolean
            Return PrintTo(TempFolderPrinter.DefaultPrinter, Width, Height)
        End Function

        Public Function PrintToPrintServer(ByVal PrintServerName As String, ByVal PrinterName As String) As Boolean
            Return PrintTo(PrintServerName & "_" & PrinterName, 0, 0)
        End Function

        Public Function PrintToPrintServerBySize(ByVal PrintServerName As String, ByVal PrinterName As String, ByVal Width As Integer, ByVal Height As Integer) As Boolean
            Return PrintTo(PrintServerName & "_" & PrinterName, Width, Height)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then SetImage(Nothing)
            MyBase.Dispose(disposing)
        End Sub

        ' LibTiff.NET writes its warnings to the console; unknown tags are expected here
        Private Class SilentErrorHandler
            Inherits TiffErrorHandler

            Public Overrides Sub WarningHandler(ByVal tif As Tiff, ByVal method As String, ByVal format As String, ByVal ParamArray args As Object())
            End Sub
        End Class
    End Class

End Namespace
