' Zoom, fit, rotate, flip, alignment, border and colours, checked on what the viewer paints.
Public Class ViewTests

    ' Page 1 is 240 x 180, sky blue, with a red mark in its top-left corner.
    Private Shared ReadOnly Mark As Color = Color.FromArgb(255, 0, 0)
    ''' <summary>
    ''' The page's fill colour, used to tell page pixels apart from border pixels.
    ''' </summary>
    Private Shared ReadOnly Sky As Color = Color.FromArgb(&H87, &HCE, &HEB)

    ' Shows the page at 3/4 of its fitted size, so that it lies inside the viewer.
    Private Shared Function ZoomedOut() As WindowsApplication1.Form1
        ' The caller owns the returned form and must dispose it. Zooming out leaves a margin round
        ' the page, so alignment, border and back style become visible.
        Dim f = Shown()
        f.cmdZoomOut.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub ZoomInAndOutScaleTheFittedPage()
        Using f = Shown()
            Dim fitted As Rectangle = ImageBox(f)
            ' The 240 x 180 page is wider than it is tall, so the initial fit makes its width
            ' equal the viewer's.
            Assert.Equal(f.MultiTiffViewer1.ClientSize.Width, fitted.Width)
            f.cmdZoomOut.PerformClick()
            ' Zoom out scales by 0.75; one pixel of slack allows for rounding.
            Assert.InRange(ImageBox(f).Width, fitted.Width * 0.75 - 1, fitted.Width * 0.75 + 1)
            f.cmdZoomIn.PerformClick()
            ' 0.9375 = 0.75 × 1.25, so zoom in multiplies the current scale by 1.25 instead of
            ' undoing the zoom out.
            Assert.InRange(ImageBox(f).Width, fitted.Width * 0.9375 - 1, fitted.Width * 0.9375 + 1)
        End Using
    End Sub

    <Fact>
    Public Sub ZoomToFitByWidthAndByHeight()
        Using f = Shown()
            ' Page 2 is 200 x 300: as wide as the viewer it is higher than it
            f.cmdNext.PerformClick()
            Dim viewer As Size = f.MultiTiffViewer1.ClientSize
            ' The smaller of the two scales is the one at which the whole page fits; for a viewer
            ' of 240 x 180 it would be min(1.2, 0.6) = 0.6, giving 120 x 180.
            Dim fit As Double = Math.Min(viewer.Width / 200, viewer.Height / 300)
            f.cmdZoomByWidth.PerformClick()
            ' Fitted by width, the tall page overflows the viewer, so the painted area is exactly
            ' the client size.
            Assert.Equal(viewer, ImageBox(f).Size)
            f.cmdZoomToFit.PerformClick()
            Assert.Equal(New Size(CInt(200 * fit), CInt(300 * fit)), ImageBox(f).Size)
            ' Zooming out first gives by-height a different scale to start from, so its result
            ' cannot be left over from zoom to fit.
            f.cmdZoomOut.PerformClick()
            f.cmdZoomByHeight.PerformClick()
            ' The height fills the viewer and the width scales by the same factor, 200 × height /
            ' 300.
            Assert.Equal(New Size(CInt(200 * viewer.Height / 300), viewer.Height), ImageBox(f).Size)
        End Using
    End Sub

    <Fact>
    Public Sub FitToWindowSizesTheViewerToThePage()
        Using f = ZoomedOut()
            Dim shown As Size = ImageBox(f).Size
            f.cmdFitToWindow.PerformClick()
            ' Fit to window resizes the viewer's client area to the shown page, which then fills
            ' it from the origin.
            Assert.Equal(shown, f.MultiTiffViewer1.ClientSize)
            Assert.Equal(New Rectangle(Point.Empty, shown), ImageBox(f))
        End Using
    End Sub

    ' Where the red mark is after each turn, and whether the page stands upright.
    <Theory>
    <InlineData("cmdRotate90", True, False, True)>
    <InlineData("cmdRotate180", True, True, False)>
    <InlineData("cmdRotate270", False, True, True)>
    <InlineData("cmdHFlip", True, False, False)>
    <InlineData("cmdVFlip", False, True, False)>
    Public Sub RotateAndFlipMoveTheMark(ByVal Name As String, ByVal MarkRight As Boolean, ByVal MarkBottom As Boolean, ByVal Upright As Boolean)
        Using f = ZoomedOut()
            CType(f.Controls.Find(Name, True)(0), Button).PerformClick()
            Dim box As Rectangle = ImageBox(f)
            ' Upright means taller than wide: 240 x 180 turned by 90 or 270 becomes 180 x 240,
            ' while 180 and the flips stay wide.
            Assert.Equal(Upright, box.Height > box.Width)
            ' Right and Bottom are exclusive, so the point is taken two pixels inside the box on
            ' every side.
            Dim corner As New Point(If(MarkRight, box.Right - 3, box.Left + 2), If(MarkBottom, box.Bottom - 3, box.Top + 2))
            Assert.True(Same(Mark, PixelAt(f, corner)), Name & " puts the mark elsewhere")
        End Using
    End Sub

    <Fact>
    Public Sub AlignmentPlacesThePage()
        Using f = ZoomedOut()
            Dim viewer As Size = f.MultiTiffViewer1.ClientSize
            Dim box As Rectangle = ImageBox(f)
            ' The default alignment centres the page, using integer division for odd margins.
            Assert.Equal((viewer.Width - box.Width) \ 2, box.Left)
            Assert.Equal((viewer.Height - box.Height) \ 2, box.Top)
            ' As the asserts show, index 2 places the page top-left, 7 bottom-right and 5
            ' bottom-centre.
            f.cboAlign.SelectedIndex = 2
            Assert.Equal(New Rectangle(Point.Empty, box.Size), ImageBox(f))
            f.cboAlign.SelectedIndex = 7
            Assert.Equal(New Rectangle(New Point(viewer.Width - box.Width, viewer.Height - box.Height), box.Size), ImageBox(f))
            f.cboAlign.SelectedIndex = 5
            Assert.Equal(New Rectangle(New Point((viewer.Width - box.Width) \ 2, viewer.Height - box.Height), box.Size), ImageBox(f))
        End Using
    End Sub

    <Fact>
    Public Sub BorderShowsInItsColourAndWidth()
        Using f = ZoomedOut()
            Dim page As Rectangle = ImageBox(f)
            PickColour(f, f.cmdBorderColor, Color.Lime)
            ' The width is typed while the box has focus, and focus then moves away, as it would
            ' after a user edit.
            f.txtBorderWidth.Focus()
            f.txtBorderWidth.Text = "6"
            f.txtPageNo.Focus()
            f.chkShowBorder.Checked = True
            Dim framed As Rectangle = page
            ' A 6-pixel border adds 6 on each side, so the painted area grows by 12 in width and
            ' in height.
            framed.Inflate(6, 6)
            Assert.Equal(framed, ImageBox(f))
            Assert.True(Same(Color.Lime, PixelAt(f, framed.Location)))
            ' The page's own bottom-right pixel is still sky, so the border is drawn outside the
            ' page, not over it.
            Assert.True(Same(Sky, PixelAt(f, New Point(page.Right - 1, page.Bottom - 1))))
            f.chkShowBorder.Checked = False
            Assert.Equal(page, ImageBox(f))
        End Using
    End Sub

    <Fact>
    Public Sub ForeAndBackColourPaintTheBackStyle()
        Using f = ZoomedOut()
            PickColour(f, f.cmdForeColor, Color.Yellow)
            PickColour(f, f.cmdBackColor, Color.Navy)
            ' Under the default back style, the corner outside the page shows only the back
            ' colour.
            Assert.True(Same(Color.Navy, PixelAt(f, New Point(0, 0))))
            Assert.True(Same(Color.Navy, PixelAt(f, New Point(1, 0))))
            ' 5 - Cross: a grid of fore colour lines on the back colour
            f.cboBackStyle.SelectedIndex = 5
            Dim colours As New HashSet(Of Integer)
            ' With the Cross style, the first 8 pixels of the top row must contain both colours
            ' and no others.
            For x As Integer = 0 To 7
                colours.Add(PixelAt(f, New Point(x, 0)).ToArgb())
            Next
            Assert.Equal(New HashSet(Of Integer) From {Color.Yellow.ToArgb(), Color.Navy.ToArgb()}, colours)
        End Using
    End Sub

End Class
