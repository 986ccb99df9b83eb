' Stand-in for a printer, which this machine lacks (System.Drawing.Printing finds none here): each
' printed page is written as a PNG into the temp folder, in a file named after the printer.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

Namespace AxMultiTiffViewerLib

    Public NotInheritable Class TempFolderPrinter

        ' The name the default printer's pages are written under
        Public Const DefaultPrinter As String = "default"

        Private Sub New()
        End Sub

        ' The file the pages printed on this printer are written to
        Public Shared Function PagePath(ByVal PrinterName As String) As String
            Return Path.Combine(Path.GetTempPath(), PrinterName & ".png")
        End Function

        Public Shared Function PrintPage(ByVal PrinterName As String, ByVal Page As Image) As Boolean
            Page.Save(PagePath(PrinterName), ImageFormat.Png)
            Return True
        End Function

    End Class

End Namespace
