' Form1 shown with the sample, and what its viewer paints, for the job tests.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module ViewerForm

    Function Shown() As WindowsApplication1.Form1
        Dim f As New WindowsApplication1.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Runs Action while a timer answers each modal dialog it opens with Answer.
    Sub Answering(ByVal Answer As DialogResult, ByVal Action As Action)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each o As Form In Application.OpenForms
                                       If o.Modal Then o.DialogResult = Answer : Exit For
                                   Next
                               End Sub
            t.Start()
            Action()
        End Using
    End Sub

    ' Picks Colour in the ColorDialog that Button opens.
    Sub PickColour(ByVal f As WindowsApplication1.Form1, ByVal Button As Button, ByVal Colour As Color)
        f.ColorDialog1.Color = Colour
        Answering(DialogResult.OK, AddressOf Button.PerformClick)
    End Sub

    Function Painted(ByVal f As WindowsApplication1.Form1) As Bitmap
        Application.DoEvents()
        Dim bmp As New Bitmap(f.MultiTiffViewer1.Width, f.MultiTiffViewer1.Height)
        f.MultiTiffViewer1.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
        Return bmp
    End Function

    Function Same(ByVal a As Color, ByVal b As Color) As Boolean
        Return a.ToArgb() = b.ToArgb()
    End Function

    ' The bounds of what the viewer paints in other colours than its background.
    Function ImageBox(ByVal f As WindowsApplication1.Form1) As Rectangle
        Using bmp As Bitmap = Painted(f)
            Dim back As Color = f.MultiTiffViewer1.BackColor
            Dim left As Integer = bmp.Width, top As Integer = bmp.Height, right As Integer = 0, bottom As Integer = 0
            For y As Integer = 0 To bmp.Height - 1
                For x As Integer = 0 To bmp.Width - 1
                    If Not Same(bmp.GetPixel(x, y), back) Then
                        left = Math.Min(left, x) : right = Math.Max(right, x + 1)
                        top = Math.Min(top, y) : bottom = Math.Max(bottom, y + 1)
                    End If
                Next
            Next
            Return Rectangle.FromLTRB(left, top, right, bottom)
        End Using
    End Function

    ' The colour the viewer paints at a point.
    Function PixelAt(ByVal f As WindowsApplication1.Form1, ByVal At As Point) As Color
        Using bmp As Bitmap = Painted(f)
            Return bmp.GetPixel(At.X, At.Y)
        End Using
    End Function

End Module
