' Loading the sample and paging through it, with each page's tags.
Public Class PageTests

    ''' <summary>
    ''' The sample's tags end in their page number, so one page number checks three boxes together;
    ''' for example, 2 expects "2", "Page 2" and "Artist 2".
    ''' </summary>
    Private Shared Sub AssertPage(ByVal f As WindowsApplication1.Form1, ByVal Page As Integer)
        Assert.Equal(CStr(Page), f.txtPageNo.Text)
        Assert.Equal("Page " & Page, f.txtPageName.Text)
        Assert.Equal("Artist " & Page, f.txtArtist.Text)
    End Sub

    <Fact>
    Public Sub StartShowsPageOneOfTheSample()
        Using f = Shown()
            ' The sample has three pages, and this label shows the count read at startup.
            Assert.Equal("3", f.lblTotalPage.Text)
            AssertPage(f, 1)
            ' Page 1 is 240 x 180, the size that later tests rely on.
            Assert.Equal("240", f.txtWidth.Text)
            Assert.Equal("180", f.txtHeight.Text)
            Assert.Equal("Copyright 1", f.txtCopyright.Text)
            Assert.Equal("2024:01:15 09:30:00", f.txtDateTime.Text)
            Assert.Equal("Description of page 1", f.txtDescription.Text)
            Assert.Equal("Document 1", f.txtDocumentName.Text)
            Assert.Equal("Make 1", f.txtEquipMake.Text)
            Assert.Equal("Model 1", f.txtEquipModel.Text)
            Assert.Equal("Host 1", f.txtHostComputer.Text)
            Assert.Equal("Software 1", f.txtSoftwareUsed.Text)
            Assert.Equal("INCH", f.txtResolutionUnit.Text)
            Assert.Equal("72", f.txtXResolution.Text)
            Assert.Equal("Top/Left", f.txtOrientation.Text)
            ' This box shows "0" on page 1 and "1" on page 2, so it counts from zero, while
            ' txtPageNo counts from one.
            Assert.Equal("0", f.txtPageNumber.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadGoesBackToPageOne()
        Using f = Shown()
            f.cmdBottom.PerformClick()
            ' Blanking the label means the later "3" can only come from cmdLoad reading the file
            ' again, not from the value left by startup.
            f.lblTotalPage.Text = ""
            f.cmdLoad.PerformClick()
            Assert.Equal("3", f.lblTotalPage.Text)
            AssertPage(f, 1)
        End Using
    End Sub

    <Fact>
    Public Sub GoLoadsTheTypedPage()
        Using f = Shown()
            f.txtPageNo.Text = "3"
            f.cmdGo.PerformClick()
            AssertPage(f, 3)
            Assert.Equal("320", f.txtWidth.Text)
            Assert.Equal("160", f.txtHeight.Text)
            ' Page 3 is the only page with unit NONE (page 1 is INCH, page 2 CENTIMETER), so this
            ' proves its tags were read.
            Assert.Equal("NONE", f.txtResolutionUnit.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GoPastTheLastPageShowsNoPage()
        Using f = Shown()
            ' With three pages, 4 is past the end; the form shows width 0 and empty tags instead
            ' of keeping page 3's values.
            f.txtPageNo.Text = "4"
            f.cmdGo.PerformClick()
            Assert.Equal("0", f.txtWidth.Text)
            Assert.Equal("", f.txtArtist.Text)
            Assert.Equal("", f.txtCompression.Text)
            Assert.Equal("", f.txtOrientation.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NavigationStopsAtBothEnds()
        Using f = Shown()
            ' Prev on the first page and Next on the last page leave the page unchanged rather
            ' than wrapping or failing.
            f.cmdPrev.PerformClick()
            AssertPage(f, 1)
            f.cmdNext.PerformClick()
            AssertPage(f, 2)
            f.cmdBottom.PerformClick()
            AssertPage(f, 3)
            f.cmdNext.PerformClick()
            AssertPage(f, 3)
            f.cmdPrev.PerformClick()
            AssertPage(f, 2)
            ' Going back from page 3 reloads page 2's tags, not just its page number.
            Assert.Equal("CENTIMETER", f.txtResolutionUnit.Text)
            f.cmdTop.PerformClick()
            AssertPage(f, 1)
        End Using
    End Sub

    <Fact>
    Public Sub PageInfoShowsTheTagsOfPageTwo()
        Using f = Shown()
            f.cmdNext.PerformClick()
            ' Each box is paired with the text it must show on page 2; txtTitle is expected to be
            ' blank.
            Dim expected As New Dictionary(Of TextBox, String) From {
                {f.txtWidth, "200"}, {f.txtHeight, "300"}, {f.txtImageWidth, "200"}, {f.txtImageHeight, "300"},
                {f.txtArtist, "Artist 2"}, {f.txtCopyright, "Copyright 2"}, {f.txtDateTime, "2024:02:20 14:45:10"},
                {f.txtDescription, "Description of page 2"}, {f.txtDocumentName, "Document 2"},
                {f.txtEquipMake, "Make 2"}, {f.txtEquipModel, "Model 2"}, {f.txtHostComputer, "Host 2"},
                {f.txtSoftwareUsed, "Software 2"}, {f.txtPageName, "Page 2"}, {f.txtPageNumber, "1"},
                {f.txtXResolution, "118"}, {f.txtYResolution, "236"}, {f.txtResolutionUnit, "CENTIMETER"},
                {f.txtXPos, "3"}, {f.txtYPos, "4"}, {f.txtOrientation, "Bottom/Left"},
                {f.txtBitsPerSample, "8"}, {f.txtSamplesPerPixel, "3"}, {f.txtRowsPerStrip, "300"},
                {f.txtCompression, "5"}, {f.txtPredictor, "2"}, {f.txtPhotoMetric, "RGB"},
                {f.txtPlanarConfig, "CONTIG"}, {f.txtFillOrder, "MSB2LSB"}, {f.txtSubfileType, "PAGE"},
                {f.txtTitle, ""}}
            For Each field In expected
                ' Prefixing both sides with the box's name makes a failure report which box
                ' differs and what it holds.
                Assert.Equal(field.Key.Name & "=" & field.Value, field.Key.Name & "=" & field.Key.Text)
            Next
        End Using
    End Sub

End Class
