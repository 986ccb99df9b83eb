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
    ''' <summary>
    ''' txtOrientation is one of the 29 TIFF tag text boxes that InitializeComponent places in
    ''' GroupBox11 with ReadOnly set, so it only displays values and the user cannot type into it.
    ''' </summary>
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
    ''' <summary>
    ''' cmdFitToWindow and cmdZoomToFit are separate buttons side by side in the Zoom group, so each
    ''' needs its own handler.
    ''' </summary>
    Friend WithEvents cmdFitToWindow As System.Windows.Forms.Button
    ''' <summary>
    ''' GroupBox10 holds the printing controls: two editable text boxes for server and printer name,
    ''' and six print buttons laid out in two rows of three.
    ''' </summary>
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtPrinterName and txtServerName are not ReadOnly and get no initial Text, so they start as
    ''' empty strings until the user types a name.
    ''' </summary>
    Friend WithEvents txtPrinterName As System.Windows.Forms.TextBox
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents cmdSelectPrinterBySize As System.Windows.Forms.Button
    Friend WithEvents cmdSelectPrinter As System.Windows.Forms.Button
    Friend WithEvents cmdDefaultPrinterBySize As System.Windows.Forms.Button
    Friend WithEvents txtEquipModel As System.Windows.Forms.TextBox
    Friend WithEvents cmdDefaultPrinter As System.Windows.Forms.Button
    Friend WithEvents cmdPrintBySize As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    ''' <summary>
    ''' txtWidth and txtHeight are ReadOnly boxes in the Page Size group; they are separate from
    ''' txtImageWidth and txtImageHeight, which sit among the tag boxes in GroupBox11.
    ''' </summary>
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ColorDialog1 is the only ColorDialog the form creates, while the Fore Color, Back Color and
    ''' Border Color buttons all concern colours; a ColorDialog keeps its last Color between
    ''' showings unless that value is set again.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' cmdCopyToClipboard sits directly on the form rather than in a group box, at y 388 just below
    ''' the Export Page group, which spans y 300 to 384.
    ''' </summary>
    Friend WithEvents cmdCopyToClipboard As System.Windows.Forms.Button
    Friend WithEvents cmdLoad As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblTotalPage starts with the text "0", so the page count reads zero before any file is
    ''' shown.
    ''' </summary>
    Friend WithEvents lblTotalPage As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtPageNo is editable and starts empty, so text read from it may be blank or not a number;
    ''' it is separate from the ReadOnly tag box txtPageNumber.
    ''' </summary>
    Friend WithEvents txtPageNo As System.Windows.Forms.TextBox
    Friend WithEvents cmdGo As System.Windows.Forms.Button
    Friend WithEvents cmdTop As System.Windows.Forms.Button
    Friend WithEvents cmdPrev As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBottom As System.Windows.Forms.Button
    ''' <summary>
    ''' GroupBox1 is placed at y 616, just below the viewer, which spans y 8 to 608 (8 plus a height
    ''' of 600).
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdBMP As System.Windows.Forms.Button
    Friend WithEvents cmdGIF As System.Windows.Forms.Button
    Friend WithEvents cmdJPG As System.Windows.Forms.Button
    Friend WithEvents cmdPNG As System.Windows.Forms.Button
    Friend WithEvents txtFillOrder As System.Windows.Forms.TextBox
    Friend WithEvents cmdTIF As System.Windows.Forms.Button
    ''' <summary>
    ''' OpenFileDialog1 is created with default settings, and InitializeComponent sets no filter,
    ''' title or initial folder on it.
    ''' </summary>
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
    ''' <summary>
    ''' cboBackStyle and cboAlign use DropDownList, so the user can only pick existing items, but
    ''' InitializeComponent adds none, so both lists stay empty unless other code fills Items.
    ''' </summary>
    Friend WithEvents cboBackStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cmdBackColor As System.Windows.Forms.Button
    Friend WithEvents cmdForeColor As System.Windows.Forms.Button
    Friend WithEvents txtImageWidth As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' chkShowBorder starts unchecked, because InitializeComponent never sets Checked.
    ''' </summary>
    Friend WithEvents chkShowBorder As System.Windows.Forms.CheckBox
    Friend WithEvents cmdBorderColor As System.Windows.Forms.Button
    ''' <summary>
    ''' txtBorderWidth is editable and starts as "1"; with Option Strict Off, a direct implicit
    ''' conversion of non-numeric text from it to a number throws InvalidCastException.
    ''' </summary>
    Friend WithEvents txtBorderWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents cboAlign As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' GroupBox15 holds five export buttons (BMP, GIF, JPG, PNG, TIF), three in the first row and
    ''' two in the second.
    ''' </summary>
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
    ''' <summary>
    ''' GroupBox11 lays its 29 label and text box pairs out in three columns at x 8, 248 and 488,
    ''' with rows 26 pixels apart; for example, the tenth text box in a column sits at y 20 + 9 × 26
    ''' = 254 and ends at 274, inside the group's height of 284.
    ''' </summary>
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
    Friend WithEvents txtSoftwareUsed As System.Windows.Forms.TextBox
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
    ''' <summary>
    ''' txtPageNumber shows a tag value and is ReadOnly; page navigation uses txtPageNo instead.
    ''' </summary>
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
    ''' <summary>
    ''' Every WithEvents field is Nothing until InitializeComponent runs, so constructor code that
    ''' touches a control must come after that call.
    ''' </summary>
    Public Sub New()
        ' The base Form constructor must run before anything else, because InitializeComponent
        ' sets properties of the form itself, such as ClientSize and Text.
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
                ' InitializeComponent never assigns components and never adds ColorDialog1 or
                ' OpenFileDialog1 to a container, so with this layout this call is skipped.
                components.Dispose()
            End If
        End If
        ' This runs on both paths and comes last, so the base form always frees its window handle
        ' and child controls after the components are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MultiTiffViewer1 = New AxMultiTiffViewerLib.AxMultiTiffViewer
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblTotalPage = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPageNo = New System.Windows.Forms.TextBox
        Me.cmdGo = New System.Windows.Forms.Button
        Me.cmdTop = New System.Windows.Forms.Button
        Me.cmdPrev = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdBottom = New System.Windows.Forms.Button
        Me.cmdLoad = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtArtist = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtBitsPerSample = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtCompression = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtCopyright = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtDateTime = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtDocumentName = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtEquipMake = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtEquipModel = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtFillOrder = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtHostComputer = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtImageHeight = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtImageWidth = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtOrientation = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtPageName = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtPageNumber = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtPhotoMetric = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtPlanarConfig = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtPredictor = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtResolutionUnit = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtRowsPerStrip = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtSamplesPerPixel = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtSoftwareUsed = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtSubfileType = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtXPos = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtXResolution = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtYPos = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtYResolution = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdZoomIn = New System.Windows.Forms.Button
        Me.cmdZoomOut = New System.Windows.Forms.Button
        Me.cmdZoomToFit = New System.Windows.Forms.Button
        Me.cmdFitToWindow = New System.Windows.Forms.Button
        Me.cmdZoomByWidth = New System.Windows.Forms.Button
        Me.cmdZoomByHeight = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdRotate90 = New System.Windows.Forms.Button
        Me.cmdRotate180 = New System.Windows.Forms.Button
        Me.cmdRotate270 = New System.Windows.Forms.Button
        Me.cmdHFlip = New System.Windows.Forms.Button
        Me.cmdVFlip = New System.Windows.Forms.Button
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.cmdBMP = New System.Windows.Forms.Button
        Me.cmdGIF = New System.Windows.Forms.Button
        Me.cmdJPG = New System.Windows.Forms.Button
        Me.cmdPNG = New System.Windows.Forms.Button
        Me.cmdTIF = New System.Windows.Forms.Button
        Me.cmdCopyToClipboard = New System.Windows.Forms.Button
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cboAlign = New System.Windows.Forms.ComboBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.chkShowBorder = New System.Windows.Forms.CheckBox
        Me.cmdBorderColor = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtBorderWidth = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cboBackStyle = New System.Windows.Forms.ComboBox
        Me.cmdForeColor = New System.Windows.Forms.Button
        Me.cmdBackColor = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtServerName = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtPrinterName = New System.Windows.Forms.TextBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdDefaultPrinter = New System.Windows.Forms.Button
        Me.cmdSelectPrinter = New System.Windows.Forms.Button
        Me.cmdPrintBySize = New System.Windows.Forms.Button
        Me.cmdDefaultPrinterBySize = New System.Windows.Forms.Button
        Me.cmdSelectPrinterBySize = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'MultiTiffViewer1
        '
        Me.MultiTiffViewer1.Location = New System.Drawing.Point(8, 8)
        Me.MultiTiffViewer1.Name = "MultiTiffViewer1"
        Me.MultiTiffViewer1.Size = New System.Drawing.Size(520, 600)
        Me.MultiTiffViewer1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdLoad)
        Me.GroupBox1.Controls.Add(Me.cmdBottom)
        Me.GroupBox1.Controls.Add(Me.cmdNext)
        Me.GroupBox1.Controls.Add(Me.cmdPrev)
        Me.GroupBox1.Controls.Add(Me.cmdTop)
        Me.GroupBox1.Controls.Add(Me.cmdGo)
        Me.GroupBox1.Controls.Add(Me.txtPageNo)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblTotalPage)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 616)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 84)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Page Navigation"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Total Pages:"
        '
        'lblTotalPage
        '
        Me.lblTotalPage.Location = New System.Drawing.Point(88, 23)
        Me.lblTotalPage.Name = "lblTotalPage"
        Me.lblTotalPage.Size = New System.Drawing.Size(40, 16)
        Me.lblTotalPage.TabIndex = 1
        Me.lblTotalPage.Text = "0"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Page No:"
        '
        'txtPageNo
        '
        Me.txtPageNo.Location = New System.Drawing.Point(196, 20)
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Size = New System.Drawing.Size(40, 20)
        Me.txtPageNo.TabIndex = 3
        '
        'cmdGo
        '
        Me.cmdGo.Location = New System.Drawing.Point(244, 18)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(48, 24)
        Me.cmdGo.TabIndex = 4
        Me.cmdGo.Text = "Go"
        '
        'cmdTop
        '
        Me.cmdTop.Location = New System.Drawing.Point(8, 50)
        Me.cmdTop.Name = "cmdTop"
        Me.cmdTop.Size = New System.Drawing.Size(52, 24)
        Me.cmdTop.TabIndex = 5
        Me.cmdTop.Text = "First"
        '
        'cmdPrev
        '
        Me.cmdPrev.Location = New System.Drawing.Point(64, 50)
        Me.cmdPrev.Name = "cmdPrev"
        Me.cmdPrev.Size = New System.Drawing.Size(52, 24)
        Me.cmdPrev.TabIndex = 6
        Me.cmdPrev.Text = "Prev"
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(120, 50)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(52, 24)
        Me.cmdNext.TabIndex = 7
        Me.cmdNext.Text = "Next"
        '
        'cmdBottom
        '
        Me.cmdBottom.Location = New System.Drawing.Point(176, 50)
        Me.cmdBottom.Name = "cmdBottom"
        Me.cmdBottom.Size = New System.Drawing.Size(52, 24)
        Me.cmdBottom.TabIndex = 8
        Me.cmdBottom.Text = "Last"
        '
        'cmdLoad
        '
        Me.cmdLoad.Location = New System.Drawing.Point(232, 50)
        Me.cmdLoad.Name = "cmdLoad"
        Me.cmdLoad.Size = New System.Drawing.Size(60, 24)
        Me.cmdLoad.TabIndex = 9
        Me.cmdLoad.Text = "Load"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtHeight)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtWidth)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(320, 616)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(208, 84)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Page Size"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Width:"
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(64, 20)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.ReadOnly = True
        Me.txtWidth.Size = New System.Drawing.Size(96, 20)
        Me.txtWidth.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Height:"
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(64, 50)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.ReadOnly = True
        Me.txtHeight.Size = New System.Drawing.Size(96, 20)
        Me.txtHeight.TabIndex = 3
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtYResolution)
        Me.GroupBox11.Controls.Add(Me.Label37)
        Me.GroupBox11.Controls.Add(Me.txtYPos)
        Me.GroupBox11.Controls.Add(Me.Label47)
        Me.GroupBox11.Controls.Add(Me.txtXResolution)
        Me.GroupBox11.Controls.Add(Me.Label38)
        Me.GroupBox11.Controls.Add(Me.txtXPos)
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.txtTitle)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.txtSubfileType)
        Me.GroupBox11.Controls.Add(Me.Label41)
        Me.GroupBox11.Controls.Add(Me.txtSoftwareUsed)
        Me.GroupBox11.Controls.Add(Me.Label42)
        Me.GroupBox11.Controls.Add(Me.txtSamplesPerPixel)
        Me.GroupBox11.Controls.Add(Me.Label43)
        Me.GroupBox11.Controls.Add(Me.txtRowsPerStrip)
        Me.GroupBox11.Controls.Add(Me.Label44)
        Me.GroupBox11.Controls.Add(Me.txtResolutionUnit)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.txtPredictor)
        Me.GroupBox11.Controls.Add(Me.Label46)
        Me.GroupBox11.Controls.Add(Me.txtPlanarConfig)
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.Controls.Add(Me.txtPhotoMetric)
        Me.GroupBox11.Controls.Add(Me.Label20)
        Me.GroupBox11.Controls.Add(Me.txtPageNumber)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.txtPageName)
        Me.GroupBox11.Controls.Add(Me.Label33)
        Me.GroupBox11.Controls.Add(Me.txtOrientation)
        Me.GroupBox11.Controls.Add(Me.Label24)
        Me.GroupBox11.Controls.Add(Me.txtImageWidth)
        Me.GroupBox11.Controls.Add(Me.Label40)
        Me.GroupBox11.Controls.Add(Me.txtImageHeight)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.GroupBox11.Controls.Add(Me.txtHostComputer)
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.txtFillOrder)
        Me.GroupBox11.Controls.Add(Me.Label7)
        Me.GroupBox11.Controls.Add(Me.txtEquipModel)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.Controls.Add(Me.txtEquipMake)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.txtDocumentName)
        Me.GroupBox11.Controls.Add(Me.Label23)
        Me.GroupBox11.Controls.Add(Me.txtDescription)
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Controls.Add(Me.txtDateTime)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Controls.Add(Me.txtCopyright)
        Me.GroupBox11.Controls.Add(Me.Label29)
        Me.GroupBox11.Controls.Add(Me.txtCompression)
        Me.GroupBox11.Controls.Add(Me.Label34)
        Me.GroupBox11.Controls.Add(Me.txtBitsPerSample)
        Me.GroupBox11.Controls.Add(Me.Label35)
        Me.GroupBox11.Controls.Add(Me.txtArtist)
        Me.GroupBox11.Controls.Add(Me.Label36)
        Me.GroupBox11.Location = New System.Drawing.Point(536, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(736, 284)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "TIFF Tags"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 16)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Artist:"
        '
        'txtArtist
        '
        Me.txtArtist.Location = New System.Drawing.Point(112, 20)
        Me.txtArtist.Name = "txtArtist"
        Me.txtArtist.ReadOnly = True
        Me.txtArtist.Size = New System.Drawing.Size(124, 20)
        Me.txtArtist.TabIndex = 1
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 49)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 16)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "Bits/Sample:"
        '
        'txtBitsPerSample
        '
        Me.txtBitsPerSample.Location = New System.Drawing.Point(112, 46)
        Me.txtBitsPerSample.Name = "txtBitsPerSample"
        Me.txtBitsPerSample.ReadOnly = True
        Me.txtBitsPerSample.Size = New System.Drawing.Size(124, 20)
        Me.txtBitsPerSample.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 16)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "Compression:"
        '
        'txtCompression
        '
        Me.txtCompression.Location = New System.Drawing.Point(112, 72)
        Me.txtCompression.Name = "txtCompression"
        Me.txtCompression.ReadOnly = True
        Me.txtCompression.Size = New System.Drawing.Size(124, 20)
        Me.txtCompression.TabIndex = 5
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 101)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 16)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Copyright:"
        '
        'txtCopyright
        '
        Me.txtCopyright.Location = New System.Drawing.Point(112, 98)
        Me.txtCopyright.Name = "txtCopyright"
        Me.txtCopyright.ReadOnly = True
        Me.txtCopyright.Size = New System.Drawing.Size(124, 20)
        Me.txtCopyright.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 127)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 16)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "Date/Time:"
        '
        'txtDateTime
        '
        Me.txtDateTime.Location = New System.Drawing.Point(112, 124)
        Me.txtDateTime.Name = "txtDateTime"
        Me.txtDateTime.ReadOnly = True
        Me.txtDateTime.Size = New System.Drawing.Size(124, 20)
        Me.txtDateTime.TabIndex = 9
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 153)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 16)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Description:"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(112, 150)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(124, 20)
        Me.txtDescription.TabIndex = 11
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 179)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Document Name:"
        '
        'txtDocumentName
        '
        Me.txtDocumentName.Location = New System.Drawing.Point(112, 176)
        Me.txtDocumentName.Name = "txtDocumentName"
        Me.txtDocumentName.ReadOnly = True
        Me.txtDocumentName.Size = New System.Drawing.Size(124, 20)
        Me.txtDocumentName.TabIndex = 13
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 205)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 16)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Equip Make:"
        '
        'txtEquipMake
        '
        Me.txtEquipMake.Location = New System.Drawing.Point(112, 202)
        Me.txtEquipMake.Name = "txtEquipMake"
        Me.txtEquipMake.ReadOnly = True
        Me.txtEquipMake.Size = New System.Drawing.Size(124, 20)
        Me.txtEquipMake.TabIndex = 15
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 231)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 16)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "Equip Model:"
        '
        'txtEquipModel
        '
        Me.txtEquipModel.Location = New System.Drawing.Point(112, 228)
        Me.txtEquipModel.Name = "txtEquipModel"
        Me.txtEquipModel.ReadOnly = True
        Me.txtEquipModel.Size = New System.Drawing.Size(124, 20)
        Me.txtEquipModel.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 257)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Fill Order:"
        '
        'txtFillOrder
        '
        Me.txtFillOrder.Location = New System.Drawing.Point(112, 254)
        Me.txtFillOrder.Name = "txtFillOrder"
        Me.txtFillOrder.ReadOnly = True
        Me.txtFillOrder.Size = New System.Drawing.Size(124, 20)
        Me.txtFillOrder.TabIndex = 19
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(248, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 16)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "Host Computer:"
        '
        'txtHostComputer
        '
        Me.txtHostComputer.Location = New System.Drawing.Point(352, 20)
        Me.txtHostComputer.Name = "txtHostComputer"
        Me.txtHostComputer.ReadOnly = True
        Me.txtHostComputer.Size = New System.Drawing.Size(124, 20)
        Me.txtHostComputer.TabIndex = 21
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(248, 49)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(100, 16)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "Image Height:"
        '
        'txtImageHeight
        '
        Me.txtImageHeight.Location = New System.Drawing.Point(352, 46)
        Me.txtImageHeight.Name = "txtImageHeight"
        Me.txtImageHeight.ReadOnly = True
        Me.txtImageHeight.Size = New System.Drawing.Size(124, 20)
        Me.txtImageHeight.TabIndex = 23
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(248, 75)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 16)
        Me.Label40.TabIndex = 24
        Me.Label40.Text = "Image Width:"
        '
        'txtImageWidth
        '
        Me.txtImageWidth.Location = New System.Drawing.Point(352, 72)
        Me.txtImageWidth.Name = "txtImageWidth"
        Me.txtImageWidth.ReadOnly = True
        Me.txtImageWidth.Size = New System.Drawing.Size(124, 20)
        Me.txtImageWidth.TabIndex = 25
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(248, 101)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 16)
        Me.Label24.TabIndex = 26
        Me.Label24.Text = "Orientation:"
        '
        'txtOrientation
        '
        Me.txtOrientation.Location = New System.Drawing.Point(352, 98)
        Me.txtOrientation.Name = "txtOrientation"
        Me.txtOrientation.ReadOnly = True
        Me.txtOrientation.Size = New System.Drawing.Size(124, 20)
        Me.txtOrientation.TabIndex = 27
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(248, 127)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 16)
        Me.Label33.TabIndex = 28
        Me.Label33.Text = "Page Name:"
        '
        'txtPageName
        '
        Me.txtPageName.Location = New System.Drawing.Point(352, 124)
        Me.txtPageName.Name = "txtPageName"
        Me.txtPageName.ReadOnly = True
        Me.txtPageName.Size = New System.Drawing.Size(124, 20)
        Me.txtPageName.TabIndex = 29
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(248, 153)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 16)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Page Number:"
        '
        'txtPageNumber
        '
        Me.txtPageNumber.Location = New System.Drawing.Point(352, 150)
        Me.txtPageNumber.Name = "txtPageNumber"
        Me.txtPageNumber.ReadOnly = True
        Me.txtPageNumber.Size = New System.Drawing.Size(124, 20)
        Me.txtPageNumber.TabIndex = 31
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(248, 179)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 16)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "Photometric:"
        '
        'txtPhotoMetric
        '
        Me.txtPhotoMetric.Location = New System.Drawing.Point(352, 176)
        Me.txtPhotoMetric.Name = "txtPhotoMetric"
        Me.txtPhotoMetric.ReadOnly = True
        Me.txtPhotoMetric.Size = New System.Drawing.Size(124, 20)
        Me.txtPhotoMetric.TabIndex = 33
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(248, 205)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 16)
        Me.Label19.TabIndex = 34
        Me.Label19.Text = "Planar Config:"
        '
        'txtPlanarConfig
        '
        Me.txtPlanarConfig.Location = New System.Drawing.Point(352, 202)
        Me.txtPlanarConfig.Name = "txtPlanarConfig"
        Me.txtPlanarConfig.ReadOnly = True
        Me.txtPlanarConfig.Size = New System.Drawing.Size(124, 20)
        Me.txtPlanarConfig.TabIndex = 35
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(248, 231)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(100, 16)
        Me.Label46.TabIndex = 36
        Me.Label46.Text = "Predictor:"
        '
        'txtPredictor
        '
        Me.txtPredictor.Location = New System.Drawing.Point(352, 228)
        Me.txtPredictor.Name = "txtPredictor"
        Me.txtPredictor.ReadOnly = True
        Me.txtPredictor.Size = New System.Drawing.Size(124, 20)
        Me.txtPredictor.TabIndex = 37
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(248, 257)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 16)
        Me.Label22.TabIndex = 38
        Me.Label22.Text = "Resolution Unit:"
        '
        'txtResolutionUnit
        '
        Me.txtResolutionUnit.Location = New System.Drawing.Point(352, 254)
        Me.txtResolutionUnit.Name = "txtResolutionUnit"
        Me.txtResolutionUnit.ReadOnly = True
        Me.txtResolutionUnit.Size = New System.Drawing.Size(124, 20)
        Me.txtResolutionUnit.TabIndex = 39
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(488, 23)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(100, 16)
        Me.Label44.TabIndex = 40
        Me.Label44.Text = "Rows/Strip:"
        '
        'txtRowsPerStrip
        '
        Me.txtRowsPerStrip.Location = New System.Drawing.Point(592, 20)
        Me.txtRowsPerStrip.Name = "txtRowsPerStrip"
        Me.txtRowsPerStrip.ReadOnly = True
        Me.txtRowsPerStrip.Size = New System.Drawing.Size(124, 20)
        Me.txtRowsPerStrip.TabIndex = 41
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(488, 49)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(100, 16)
        Me.Label43.TabIndex = 42
        Me.Label43.Text = "Samples/Pixel:"
        '
        'txtSamplesPerPixel
        '
        Me.txtSamplesPerPixel.Location = New System.Drawing.Point(592, 46)
        Me.txtSamplesPerPixel.Name = "txtSamplesPerPixel"
        Me.txtSamplesPerPixel.ReadOnly = True
        Me.txtSamplesPerPixel.Size = New System.Drawing.Size(124, 20)
        Me.txtSamplesPerPixel.TabIndex = 43
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(488, 75)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(100, 16)
        Me.Label42.TabIndex = 44
        Me.Label42.Text = "Software:"
        '
        'txtSoftwareUsed
        '
        Me.txtSoftwareUsed.Location = New System.Drawing.Point(592, 72)
        Me.txtSoftwareUsed.Name = "txtSoftwareUsed"
        Me.txtSoftwareUsed.ReadOnly = True
        Me.txtSoftwareUsed.Size = New System.Drawing.Size(124, 20)
        Me.txtSoftwareUsed.TabIndex = 45
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(488, 101)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 16)
        Me.Label41.TabIndex = 46
        Me.Label41.Text = "Subfile Type:"
        '
        'txtSubfileType
        '
        Me.txtSubfileType.Location = New System.Drawing.Point(592, 98)
        Me.txtSubfileType.Name = "txtSubfileType"
        Me.txtSubfileType.ReadOnly = True
        Me.txtSubfileType.Size = New System.Drawing.Size(124, 20)
        Me.txtSubfileType.TabIndex = 47
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(488, 127)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Title:"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(592, 124)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(124, 20)
        Me.txtTitle.TabIndex = 49
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(488, 153)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 16)
        Me.Label39.TabIndex = 50
        Me.Label39.Text = "X Position:"
        '
        'txtXPos
        '
        Me.txtXPos.Location = New System.Drawing.Point(592, 150)
        Me.txtXPos.Name = "txtXPos"
        Me.txtXPos.ReadOnly = True
        Me.txtXPos.Size = New System.Drawing.Size(124, 20)
        Me.txtXPos.TabIndex = 51
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(488, 179)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 16)
        Me.Label38.TabIndex = 52
        Me.Label38.Text = "X Resolution:"
        '
        'txtXResolution
        '
        Me.txtXResolution.Location = New System.Drawing.Point(592, 176)
        Me.txtXResolution.Name = "txtXResolution"
        Me.txtXResolution.ReadOnly = True
        Me.txtXResolution.Size = New System.Drawing.Size(124, 20)
        Me.txtXResolution.TabIndex = 53
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(488, 205)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(100, 16)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "Y Position:"
        '
        'txtYPos
        '
        Me.txtYPos.Location = New System.Drawing.Point(592, 202)
        Me.txtYPos.Name = "txtYPos"
        Me.txtYPos.ReadOnly = True
        Me.txtYPos.Size = New System.Drawing.Size(124, 20)
        Me.txtYPos.TabIndex = 55
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(488, 231)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 16)
        Me.Label37.TabIndex = 56
        Me.Label37.Text = "Y Resolution:"
        '
        'txtYResolution
        '
        Me.txtYResolution.Location = New System.Drawing.Point(592, 228)
        Me.txtYResolution.Name = "txtYResolution"
        Me.txtYResolution.ReadOnly = True
        Me.txtYResolution.Size = New System.Drawing.Size(124, 20)
        Me.txtYResolution.TabIndex = 57
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmdZoomByHeight)
        Me.GroupBox4.Controls.Add(Me.cmdZoomByWidth)
        Me.GroupBox4.Controls.Add(Me.cmdFitToWindow)
        Me.GroupBox4.Controls.Add(Me.cmdZoomToFit)
        Me.GroupBox4.Controls.Add(Me.cmdZoomOut)
        Me.GroupBox4.Controls.Add(Me.cmdZoomIn)
        Me.GroupBox4.Location = New System.Drawing.Point(536, 300)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 112)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Zoom"
        '
        'cmdZoomIn
        '
        Me.cmdZoomIn.Location = New System.Drawing.Point(8, 20)
        Me.cmdZoomIn.Name = "cmdZoomIn"
        Me.cmdZoomIn.Size = New System.Drawing.Size(108, 24)
        Me.cmdZoomIn.TabIndex = 0
        Me.cmdZoomIn.Text = "Zoom In"
        '
        'cmdZoomOut
        '
        Me.cmdZoomOut.Location = New System.Drawing.Point(124, 20)
        Me.cmdZoomOut.Name = "cmdZoomOut"
        Me.cmdZoomOut.Size = New System.Drawing.Size(108, 24)
        Me.cmdZoomOut.TabIndex = 1
        Me.cmdZoomOut.Text = "Zoom Out"
        '
        'cmdZoomToFit
        '
        Me.cmdZoomToFit.Location = New System.Drawing.Point(8, 50)
        Me.cmdZoomToFit.Name = "cmdZoomToFit"
        Me.cmdZoomToFit.Size = New System.Drawing.Size(108, 24)
        Me.cmdZoomToFit.TabIndex = 2
        Me.cmdZoomToFit.Text = "Zoom To Fit"
        '
        'cmdFitToWindow
        '
        Me.cmdFitToWindow.Location = New System.Drawing.Point(124, 50)
        Me.cmdFitToWindow.Name = "cmdFitToWindow"
        Me.cmdFitToWindow.Size = New System.Drawing.Size(108, 24)
        Me.cmdFitToWindow.TabIndex = 3
        Me.cmdFitToWindow.Text = "Fit To Window"
        '
        'cmdZoomByWidth
        '
        Me.cmdZoomByWidth.Location = New System.Drawing.Point(8, 80)
        Me.cmdZoomByWidth.Name = "cmdZoomByWidth"
        Me.cmdZoomByWidth.Size = New System.Drawing.Size(108, 24)
        Me.cmdZoomByWidth.TabIndex = 4
        Me.cmdZoomByWidth.Text = "Zoom By Width"
        '
        'cmdZoomByHeight
        '
        Me.cmdZoomByHeight.Location = New System.Drawing.Point(124, 80)
        Me.cmdZoomByHeight.Name = "cmdZoomByHeight"
        Me.cmdZoomByHeight.Size = New System.Drawing.Size(108, 24)
        Me.cmdZoomByHeight.TabIndex = 5
        Me.cmdZoomByHeight.Text = "Zoom By Height"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdVFlip)
        Me.GroupBox5.Controls.Add(Me.cmdHFlip)
        Me.GroupBox5.Controls.Add(Me.cmdRotate270)
        Me.GroupBox5.Controls.Add(Me.cmdRotate180)
        Me.GroupBox5.Controls.Add(Me.cmdRotate90)
        Me.GroupBox5.Location = New System.Drawing.Point(784, 300)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(240, 112)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Rotate / Flip"
        '
        'cmdRotate90
        '
        Me.cmdRotate90.Location = New System.Drawing.Point(8, 20)
        Me.cmdRotate90.Name = "cmdRotate90"
        Me.cmdRotate90.Size = New System.Drawing.Size(108, 24)
        Me.cmdRotate90.TabIndex = 0
        Me.cmdRotate90.Text = "Rotate 90"
        '
        'cmdRotate180
        '
        Me.cmdRotate180.Location = New System.Drawing.Point(124, 20)
        Me.cmdRotate180.Name = "cmdRotate180"
        Me.cmdRotate180.Size = New System.Drawing.Size(108, 24)
        Me.cmdRotate180.TabIndex = 1
        Me.cmdRotate180.Text = "Rotate 180"
        '
        'cmdRotate270
        '
        Me.cmdRotate270.Location = New System.Drawing.Point(8, 50)
        Me.cmdRotate270.Name = "cmdRotate270"
        Me.cmdRotate270.Size = New System.Drawing.Size(108, 24)
        Me.cmdRotate270.TabIndex = 2
        Me.cmdRotate270.Text = "Rotate 270"
        '
        'cmdHFlip
        '
        Me.cmdHFlip.Location = New System.Drawing.Point(124, 50)
        Me.cmdHFlip.Name = "cmdHFlip"
        Me.cmdHFlip.Size = New System.Drawing.Size(108, 24)
        Me.cmdHFlip.TabIndex = 3
        Me.cmdHFlip.Text = "Flip Horizontal"
        '
        'cmdVFlip
        '
        Me.cmdVFlip.Location = New System.Drawing.Point(8, 80)
        Me.cmdVFlip.Name = "cmdVFlip"
        Me.cmdVFlip.Size = New System.Drawing.Size(108, 24)
        Me.cmdVFlip.TabIndex = 4
        Me.cmdVFlip.Text = "Flip Vertical"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.cmdTIF)
        Me.GroupBox15.Controls.Add(Me.cmdPNG)
        Me.GroupBox15.Controls.Add(Me.cmdJPG)
        Me.GroupBox15.Controls.Add(Me.cmdGIF)
        Me.GroupBox15.Controls.Add(Me.cmdBMP)
        Me.GroupBox15.Location = New System.Drawing.Point(1032, 300)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(240, 84)
        Me.GroupBox15.TabIndex = 6
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Export Page"
        '
        'cmdBMP
        '
        Me.cmdBMP.Location = New System.Drawing.Point(8, 20)
        Me.cmdBMP.Name = "cmdBMP"
        Me.cmdBMP.Size = New System.Drawing.Size(68, 24)
        Me.cmdBMP.TabIndex = 0
        Me.cmdBMP.Text = "BMP"
        '
        'cmdGIF
        '
        Me.cmdGIF.Location = New System.Drawing.Point(84, 20)
        Me.cmdGIF.Name = "cmdGIF"
        Me.cmdGIF.Size = New System.Drawing.Size(68, 24)
        Me.cmdGIF.TabIndex = 1
        Me.cmdGIF.Text = "GIF"
        '
        'cmdJPG
        '
        Me.cmdJPG.Location = New System.Drawing.Point(160, 20)
        Me.cmdJPG.Name = "cmdJPG"
        Me.cmdJPG.Size = New System.Drawing.Size(68, 24)
        Me.cmdJPG.TabIndex = 2
        Me.cmdJPG.Text = "JPG"
        '
        'cmdPNG
        '
        Me.cmdPNG.Location = New System.Drawing.Point(8, 50)
        Me.cmdPNG.Name = "cmdPNG"
        Me.cmdPNG.Size = New System.Drawing.Size(68, 24)
        Me.cmdPNG.TabIndex = 3
        Me.cmdPNG.Text = "PNG"
        '
        'cmdTIF
        '
        Me.cmdTIF.Location = New System.Drawing.Point(84, 50)
        Me.cmdTIF.Name = "cmdTIF"
        Me.cmdTIF.Size = New System.Drawing.Size(68, 24)
        Me.cmdTIF.TabIndex = 4
        Me.cmdTIF.Text = "TIF"
        '
        'cmdCopyToClipboard
        '
        Me.cmdCopyToClipboard.Location = New System.Drawing.Point(1032, 388)
        Me.cmdCopyToClipboard.Name = "cmdCopyToClipboard"
        Me.cmdCopyToClipboard.Size = New System.Drawing.Size(240, 24)
        Me.cmdCopyToClipboard.TabIndex = 7
        Me.cmdCopyToClipboard.Text = "Copy To Clipboard"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.cboAlign)
        Me.GroupBox12.Controls.Add(Me.Label17)
        Me.GroupBox12.Location = New System.Drawing.Point(536, 420)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(240, 84)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Alignment"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Align:"
        '
        'cboAlign
        '
        Me.cboAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAlign.Location = New System.Drawing.Point(56, 20)
        Me.cboAlign.Name = "cboAlign"
        Me.cboAlign.Size = New System.Drawing.Size(176, 21)
        Me.cboAlign.TabIndex = 1
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.txtBorderWidth)
        Me.GroupBox13.Controls.Add(Me.Label27)
        Me.GroupBox13.Controls.Add(Me.cmdBorderColor)
        Me.GroupBox13.Controls.Add(Me.chkShowBorder)
        Me.GroupBox13.Location = New System.Drawing.Point(784, 420)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(240, 84)
        Me.GroupBox13.TabIndex = 9
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Border"
        '
        'chkShowBorder
        '
        Me.chkShowBorder.Location = New System.Drawing.Point(8, 20)
        Me.chkShowBorder.Name = "chkShowBorder"
        Me.chkShowBorder.Size = New System.Drawing.Size(112, 24)
        Me.chkShowBorder.TabIndex = 0
        Me.chkShowBorder.Text = "Show Border"
        '
        'cmdBorderColor
        '
        Me.cmdBorderColor.Location = New System.Drawing.Point(124, 20)
        Me.cmdBorderColor.Name = "cmdBorderColor"
        Me.cmdBorderColor.Size = New System.Drawing.Size(108, 24)
        Me.cmdBorderColor.TabIndex = 1
        Me.cmdBorderColor.Text = "Border Color"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 53)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 16)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "Border Width:"
        '
        'txtBorderWidth
        '
        Me.txtBorderWidth.Location = New System.Drawing.Point(96, 50)
        Me.txtBorderWidth.Name = "txtBorderWidth"
        Me.txtBorderWidth.Size = New System.Drawing.Size(48, 20)
        Me.txtBorderWidth.TabIndex = 3
        Me.txtBorderWidth.Text = "1"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.cmdBackColor)
        Me.GroupBox14.Controls.Add(Me.cmdForeColor)
        Me.GroupBox14.Controls.Add(Me.cboBackStyle)
        Me.GroupBox14.Controls.Add(Me.Label16)
        Me.GroupBox14.Location = New System.Drawing.Point(1032, 420)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(240, 84)
        Me.GroupBox14.TabIndex = 10
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Colours"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Back Style:"
        '
        'cboBackStyle
        '
        Me.cboBackStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBackStyle.Location = New System.Drawing.Point(80, 20)
        Me.cboBackStyle.Name = "cboBackStyle"
        Me.cboBackStyle.Size = New System.Drawing.Size(152, 21)
        Me.cboBackStyle.TabIndex = 1
        '
        'cmdForeColor
        '
        Me.cmdForeColor.Location = New System.Drawing.Point(8, 50)
        Me.cmdForeColor.Name = "cmdForeColor"
        Me.cmdForeColor.Size = New System.Drawing.Size(108, 24)
        Me.cmdForeColor.TabIndex = 2
        Me.cmdForeColor.Text = "Fore Color"
        '
        'cmdBackColor
        '
        Me.cmdBackColor.Location = New System.Drawing.Point(124, 50)
        Me.cmdBackColor.Name = "cmdBackColor"
        Me.cmdBackColor.Size = New System.Drawing.Size(108, 24)
        Me.cmdBackColor.TabIndex = 3
        Me.cmdBackColor.Text = "Back Color"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.cmdSelectPrinterBySize)
        Me.GroupBox10.Controls.Add(Me.cmdDefaultPrinterBySize)
        Me.GroupBox10.Controls.Add(Me.cmdPrintBySize)
        Me.GroupBox10.Controls.Add(Me.cmdSelectPrinter)
        Me.GroupBox10.Controls.Add(Me.cmdDefaultPrinter)
        Me.GroupBox10.Controls.Add(Me.cmdPrint)
        Me.GroupBox10.Controls.Add(Me.txtPrinterName)
        Me.GroupBox10.Controls.Add(Me.Label15)
        Me.GroupBox10.Controls.Add(Me.txtServerName)
        Me.GroupBox10.Controls.Add(Me.Label3)
        Me.GroupBox10.Location = New System.Drawing.Point(536, 512)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(736, 114)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Printing"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Server Name:"
        '
        'txtServerName
        '
        Me.txtServerName.Location = New System.Drawing.Point(92, 20)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(260, 20)
        Me.txtServerName.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(368, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 16)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Printer Name:"
        '
        'txtPrinterName
        '
        Me.txtPrinterName.Location = New System.Drawing.Point(456, 20)
        Me.txtPrinterName.Name = "txtPrinterName"
        Me.txtPrinterName.Size = New System.Drawing.Size(264, 20)
        Me.txtPrinterName.TabIndex = 3
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(8, 50)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(232, 24)
        Me.cmdPrint.TabIndex = 4
        Me.cmdPrint.Text = "Print"
        '
        'cmdDefaultPrinter
        '
        Me.cmdDefaultPrinter.Location = New System.Drawing.Point(248, 50)
        Me.cmdDefaultPrinter.Name = "cmdDefaultPrinter"
        Me.cmdDefaultPrinter.Size = New System.Drawing.Size(232, 24)
        Me.cmdDefaultPrinter.TabIndex = 5
        Me.cmdDefaultPrinter.Text = "Default Printer"
        '
        'cmdSelectPrinter
        '
        Me.cmdSelectPrinter.Location = New System.Drawing.Point(488, 50)
        Me.cmdSelectPrinter.Name = "cmdSelectPrinter"
        Me.cmdSelectPrinter.Size = New System.Drawing.Size(232, 24)
        Me.cmdSelectPrinter.TabIndex = 6
        Me.cmdSelectPrinter.Text = "Select Printer"
        '
        'cmdPrintBySize
        '
        Me.cmdPrintBySize.Location = New System.Drawing.Point(8, 80)
        Me.cmdPrintBySize.Name = "cmdPrintBySize"
        Me.cmdPrintBySize.Size = New System.Drawing.Size(232, 24)
        Me.cmdPrintBySize.TabIndex = 7
        Me.cmdPrintBySize.Text = "Print By Size"
        '
        'cmdDefaultPrinterBySize
        '
        Me.cmdDefaultPrinterBySize.Location = New System.Drawing.Point(248, 80)
        Me.cmdDefaultPrinterBySize.Name = "cmdDefaultPrinterBySize"
        Me.cmdDefaultPrinterBySize.Size = New System.Drawing.Size(232, 24)
        Me.cmdDefaultPrinterBySize.TabIndex = 8
        Me.cmdDefaultPrinterBySize.Text = "Default Printer By Size"
        '
        'cmdSelectPrinterBySize
        '
        Me.cmdSelectPrinterBySize.Location = New System.Drawing.Point(488, 80)
        Me.cmdSelectPrinterBySize.Name = "cmdSelectPrinterBySize"
        Me.cmdSelectPrinterBySize.Size = New System.Drawing.Size(232, 24)
        Me.cmdSelectPrinterBySize.TabIndex = 9
        Me.cmdSelectPrinterBySize.Text = "Select Printer By Size"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1280, 708)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.cmdCopyToClipboard)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MultiTiffViewer1)
        Me.Name = "Form1"
        Me.Text = "Multi-page TIFF Viewer"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
