Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.FileIO.FileSystem
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these fields, so renaming or removing
    ''' one breaks every handler that names it.
    ''' </summary>
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtOrientation As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtEquipMake As System.Windows.Forms.TextBox
    Friend WithEvents txtDocumentName As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtDateTime As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtPageName As System.Windows.Forms.TextBox
    Friend WithEvents txtCopyright As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtCompression As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtBitsPerSample As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtArtist As System.Windows.Forms.TextBox
    Friend WithEvents cmdFitToWindow As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPrinterName As System.Windows.Forms.TextBox
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents cmdSelectPrinterBySize As System.Windows.Forms.Button
    Friend WithEvents cmdSelectPrinter As System.Windows.Forms.Button
    Friend WithEvents cmdDefaultPrinterBySize As System.Windows.Forms.Button
    Friend WithEvents txtEquipModel As System.Windows.Forms.TextBox
    Friend WithEvents cmdDefaultPrinter As System.Windows.Forms.Button
    Friend WithEvents cmdPrintBySize As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents cmdCopyToClipboard As System.Windows.Forms.Button
    Friend WithEvents cmdLoad As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTotalPage As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPageNo As System.Windows.Forms.TextBox
    Friend WithEvents cmdGo As System.Windows.Forms.Button
    Friend WithEvents cmdTop As System.Windows.Forms.Button
    Friend WithEvents cmdPrev As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBottom As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdBMP As System.Windows.Forms.Button
    Friend WithEvents cmdGIF As System.Windows.Forms.Button
    Friend WithEvents cmdJPG As System.Windows.Forms.Button
    Friend WithEvents cmdPNG As System.Windows.Forms.Button
    Friend WithEvents txtFillOrder As System.Windows.Forms.TextBox
    Friend WithEvents cmdTIF As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' This is the Windows Forms wrapper around the COM viewer control, so it only works on the
    ''' single-threaded apartment thread started in Main.
    ''' </summary>
    Friend WithEvents MultiTiffViewer1 As AxMultiTiffViewerLib.AxMultiTiffViewer
    ''' <summary>
    ''' Dim at class level declares a private field. It starts as Nothing, not an empty string, so
    ''' any code that reads it must allow for Nothing.
    ''' </summary>
    Dim m_strFilePath As String
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboBackStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cmdBackColor As System.Windows.Forms.Button
    Friend WithEvents cmdForeColor As System.Windows.Forms.Button
    Friend WithEvents txtImageWidth As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents chkShowBorder As System.Windows.Forms.CheckBox
    Friend WithEvents cmdBorderColor As System.Windows.Forms.Button
    Friend WithEvents txtBorderWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents cboAlign As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdZoomByHeight As System.Windows.Forms.Button
    Friend WithEvents cmdZoomByWidth As System.Windows.Forms.Button
    Friend WithEvents cmdZoomToFit As System.Windows.Forms.Button
    Friend WithEvents cmdZoomOut As System.Windows.Forms.Button
    Friend WithEvents cmdZoomIn As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdVFlip As System.Windows.Forms.Button
    Friend WithEvents txtHostComputer As System.Windows.Forms.TextBox
    Friend WithEvents cmdHFlip As System.Windows.Forms.Button
    Friend WithEvents cmdRotate270 As System.Windows.Forms.Button
    Friend WithEvents cmdRotate180 As System.Windows.Forms.Button
    Friend WithEvents cmdRotate90 As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtYPos As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtYResolution As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtXResolution As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtXPos As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtSubfileType As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtfSoftwareUsed As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtSamplesPerPixel As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtRowsPerStrip As System.Windows.Forms.TextBox
    Friend WithEvents txtImageHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtResolutionUnit As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtPredictor As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtPlanarConfig As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPhotoMetric As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtPageNumber As System.Windows.Forms.TextBox
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The ActiveX viewer, clipboard copies and common dialogs all need a single-threaded
    ''' apartment. Without this attribute, COM calls fail and Clipboard access throws a
    ''' ThreadStateException.
    ''' </summary>
    <System.STAThread()> Public Shared Sub Main()
        ' Run blocks until this form closes, so closing the main form ends the application.
        System.Windows.Forms.Application.Run(New Form1)
    End Sub
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list. 
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean) 
        ' Managed components are released only on an explicit Dispose. When the finalizer calls
        ' this with disposing False, those objects may already be finalized, so they are left
        ' alone.
        If disposing Then
            ' components stays Nothing when the designer adds no container-owned components, so it
            ' must be checked before disposing.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths and comes last, so the base form always frees its window handle
        ' and child controls after the components are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
