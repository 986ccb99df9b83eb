#pragma warning disable 1591

namespace MultiTiffViewerLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Method dispinterface of the control. Its Guid is reused by the MultiTiffViewer coclass
    /// interface below. FHidden keeps it out of type browsers, and FDispatchable marks it as
    /// reachable through IDispatch.
    /// </summary>
    [
        ComImport(),
        Guid("8EE16FCE-75CE-474A-929B-BA5711B4793D"),
        InterfaceType(ComInterfaceType.InterfaceIsIDispatch),
        TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)
    ]
    public interface _DMultiTiffViewer
    {
        /// <summary>
        /// The same PreserveSig | InternalCall pair sits on every member: InternalCall means no
        /// managed body exists and the runtime routes the call to the COM object by the DispId
        /// beside it.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(11)]
        void MoveXTo(int X);
        /// <summary>
        /// MoveXTo, MoveYTo and MoveTo each take plain ints; the units and the valid range are set
        /// by the control, not by anything declared here.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(12)]
        void MoveYTo(int Y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(13)]
        int GetTiffPageCount([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(14)]
        void ClearImage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(15)]
        void Flip(bool Vertically);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(16)]
        int GetCurrentImageHeight();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(17)]
        int GetCurrentImageWidth();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(18)]
        int GetHeight();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(19)]
        int GetUndo();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(20)]
        int GetWidth();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(21)]
        void MoveTo(int X, int Y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(22)]
        bool PrintImage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(23)]
        bool PrintImageBySize(int Width, int Height);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(24)]
        void Rotate180();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(25)]
        void Rotate270();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(26)]
        void Rotate90();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(27)]
        void Undo();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(28)]
        void Zoom();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(29)]
        void ZoomByOriginal();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(30)]
        void ZoomToFit();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(31)]
        void ZoomToFitByHeight();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(32)]
        void ZoomToFitByWidth();
        /// <summary>
        /// String results come back as BSTRs. The marshaler copies each one into a managed string
        /// and frees the BSTR, so callers own nothing to release.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(33)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffDateTime();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(34)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffArtist();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(35)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffCopyright();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(36)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffDescription();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(37)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffDocumentName();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(38)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffEquipMake();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(39)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffEquipModel();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(40)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffHostComputer();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(41)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffSoftwareUsed();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(42)]
        int GetTiffCompression();
        /// <summary>
        /// Only this member and ExportTiffPage take both a file path and a page number, so the page
        /// to show is chosen per call, with the path passed each time.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(43)]
        void LoadTiffPage([MarshalAs(UnmanagedType.BStr)] string FilePath, int Page);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(44)]
        bool PrintToDefaultPrinter();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(45)]
        void FitToWindow();
        /// <summary>
        /// Arguments go in the order source path, destination path, Type, Page. Type is passed as a
        /// string, and the values the control accepts for it are not declared here.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(46)]
        bool ExportTiffPage([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath, [MarshalAs(UnmanagedType.BStr)] string Type, int Page);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(47)]
        bool PrintToDefaultPrinterBySize(int Width, int Height);
        /// <summary>
        /// PrintToPrintServer and PrintToPrintServerBySize name the server and the printer as two
        /// separate BSTR strings, server first.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(48)]
        bool PrintToPrintServer([MarshalAs(UnmanagedType.BStr)] string PrintServerName, [MarshalAs(UnmanagedType.BStr)] string PrinterName);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(49)]
        bool PrintToPrintServerBySize([MarshalAs(UnmanagedType.BStr)] string PrintServerName, [MarshalAs(UnmanagedType.BStr)] string PrinterName, int Width, int Height);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(50)]
        void CopyToClipboard();
        /// <summary>
        /// The result is a plain 32-bit int rather than IntPtr; the marshaler does no handle
        /// wrapping.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(51)]
        int CopyToHBITMAP();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(52)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffTitle();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(53)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffBitsPerSample();
        /// <summary>
        /// Return widths differ by member: some are short (VT_I2) and others int (VT_I4). Each
        /// managed type mirrors the control's declaration of that DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(54)]
        short GetTiffFillOrder();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(55)]
        int GetTiffImageHeight();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(56)]
        int GetTiffImageWidth();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(57)]
        short GetTiffOrientation();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(58)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTiffPageName();
        /// <summary>
        /// GetTiffPageNumber (59) is a separate member from GetTiffPageCount (13); one takes no
        /// argument and the other takes a file path.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(59)]
        int GetTiffPageNumber();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(60)]
        int GetTiffPhotoMetric();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(61)]
        short GetTiffPlanarConfig();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(62)]
        short GetTiffPredictor();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(63)]
        short GetTiffResolutionUnit();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(64)]
        int GetTiffRowsPerStrip();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(65)]
        int GetTiffSamplesPerPixel();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(66)]
        int GetTiffSubfileType();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(67)]
        int GetTiffXPos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(68)]
        int GetTiffXResolution();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(69)]
        int GetTiffYPos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(70)]
        int GetTiffYResolution();
        /// <summary>
        /// DispId -552 is the standard OLE DISPID_ABOUTBOX, which containers use to find a
        /// control's About dialog.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-552)]
        void AboutBox();
    }

    /// <summary>
    /// Source (outgoing) dispinterface: the control calls these members on sinks attached to it. It
    /// has its own Guid, distinct from the method interface, and is not hidden.
    /// </summary>
    [
        ComImport(),
        Guid("819AB796-FF8A-4CE8-AF1D-45C676ACBA82"),
        TypeLibType(TypeLibTypeFlags.FDispatchable),
        InterfaceType(ComInterfaceType.InterfaceIsIDispatch)
    ]
    public interface _DMultiTiffViewerEvents
    {
        /// <summary>
        /// All six event DispIds are the standard OLE stock event ids: -609 ReadyStateChange, -600
        /// Click, -601 DblClick, -605 MouseDown, -606 MouseMove, -607 MouseUp.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-609)]
        void ReadyStateChange();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-600)]
        void Click();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-601)]
        void DblClick();
        /// <summary>
        /// In the stock mouse events, Button and Shift are shorts carrying button and modifier-key
        /// bit masks. ComAliasName on X and Y only records the stdole pixel alias in type
        /// information; both still marshal as plain ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-605)]
        void MouseDown(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-606)]
        void MouseMove(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-607)]
        void MouseUp(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);
    }

    /// <summary>
    /// Coclass interface of the control: it shares the Guid of _DMultiTiffViewer, and CoClass lets
    /// "new MultiTiffViewer()" create a MultiTiffViewerClass.
    /// </summary>
    [
        ComImport(),
        Guid("8EE16FCE-75CE-474A-929B-BA5711B4793D"),
        CoClass(typeof(MultiTiffViewerClass))
    ]
    public interface MultiTiffViewer : _DMultiTiffViewer, _DMultiTiffViewerEvents_Event
    {
    }

    /// <summary>
    /// Managed face of the source interface. MultiTiffViewerClass implements no event member, so
    /// none is declared here.
    /// </summary>
    [
        ComVisible(false),
        TypeLibType(TypeLibTypeFlags.FHidden)
    ]
    public interface _DMultiTiffViewerEvents_Event
    {
    }

    /// <summary>
    /// Each delegate mirrors the parameter list of one member of _DMultiTiffViewerEvents.
    /// ComVisible(false) keeps these delegates out of any exported COM type information.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DMultiTiffViewerEvents_ClickEventHandler();

    [ComVisible(false)]
    public delegate void _DMultiTiffViewerEvents_DblClickEventHandler();

    /// <summary>
    /// This has the same parameters as MouseDown at DispId -605: Button and Shift as shorts, then X
    /// and Y as pixel ints.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DMultiTiffViewerEvents_MouseDownEventHandler(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);

    /// <summary>
    /// This matches MouseMove at DispId -606 parameter for parameter.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DMultiTiffViewerEvents_MouseMoveEventHandler(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);

    /// <summary>
    /// This matches MouseUp at DispId -607 parameter for parameter.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DMultiTiffViewerEvents_MouseUpEventHandler(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);

    /// <summary>
    /// Like the Click and DblClick delegates, this one takes no arguments, matching
    /// ReadyStateChange at DispId -609.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DMultiTiffViewerEvents_ReadyStateChangeEventHandler();
}
