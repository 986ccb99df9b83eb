/*
 * Exposes a COM control for viewing multi-page TIFF images to managed code as a runtime-callable
 * wrapper class and a compression enum. Every method of the class is an extern stub with no
 * managed body, so the runtime forwards each call across COM to the underlying object. Strings
 * cross as BSTRs and bools in the COM Boolean form. Most TIFF getters take no file or page
 * argument, so they can only report state the COM object already holds, for example after
 * LoadTiffPage.
 */
namespace MultiTiffViewerLib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with this Guid makes `new MultiTiffViewerClass()` ask COM to create the registered
    /// class with that CLSID rather than run managed code. FLicensed means creation can depend on a
    /// license being available, and FControl marks the class as an ActiveX control.
    /// ClassInterfaceType.None suppresses a generated class interface, so members are reached only
    /// through the listed interfaces. The ComSourceInterfaces string is a null-separated list ended
    /// by a double null that names the event source interface. Together with
    /// _DMultiTiffViewerEvents_Event, it lets managed handlers subscribe to the control's events.
    /// </summary>
    [ComImport()]
    [Guid("00603A2D-32A9-4B77-BAD0-3F685BC0272E")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("MultiTiffViewerLib._DMultiTiffViewerEvents\0\0")]
    public class MultiTiffViewerClass : _DMultiTiffViewer, MultiTiffViewer, _DMultiTiffViewerEvents_Event {
        
        /// <summary>
        /// InternalCall with no body means the runtime supplies the path into the COM object. The
        /// DispId is the dispatch identifier a late-bound IDispatch caller uses, so invoking
        /// "MoveXTo" by name resolves to 11. These numbers must keep matching the component's type
        /// library or late-bound calls reach the wrong member.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(11)]
        public virtual extern void MoveXTo(int X);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(12)]
        public virtual extern void MoveYTo(int Y);
        
        /// <summary>
        /// The path is marshaled as a BSTR that exists only for the duration of the call. It is one
        /// of the few members here given a path of its own instead of relying on state already held
        /// by the object.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(13)]
        public virtual extern int GetTiffPageCount([MarshalAs(UnmanagedType.BStr)] string FilePath);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(14)]
        public virtual extern void ClearImage();
        
        /// <summary>
        /// By default COM interop marshals a bool as a VARIANT_BOOL, so true crosses as -1 and
        /// false as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(15)]
        public virtual extern void Flip(bool Vertically);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(16)]
        public virtual extern int GetCurrentImageHeight();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(17)]
        public virtual extern int GetCurrentImageWidth();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(18)]
        public virtual extern int GetHeight();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(19)]
        public virtual extern int GetUndo();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(20)]
        public virtual extern int GetWidth();
        
        /// <summary>
        /// Sets both coordinates in one call, where MoveXTo and MoveYTo change one axis each.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(21)]
        public virtual extern void MoveTo(int X, int Y);
        
        /// <summary>
        /// The bool result comes back from a VARIANT_BOOL, so a returned 0 reads as false and -1
        /// reads as true.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(22)]
        public virtual extern bool PrintImage();
        
        /// <summary>
        /// Width and Height are plain 32-bit ints passed by value. Their unit is decided by the COM
        /// object, not by this wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(23)]
        public virtual extern bool PrintImageBySize(int Width, int Height);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(24)]
        public virtual extern void Rotate180();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(25)]
        public virtual extern void Rotate270();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(26)]
        public virtual extern void Rotate90();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(27)]
        public virtual extern void Undo();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(28)]
        public virtual extern void Zoom();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(29)]
        public virtual extern void ZoomByOriginal();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(30)]
        public virtual extern void ZoomToFit();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(31)]
        public virtual extern void ZoomToFitByHeight();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(32)]
        public virtual extern void ZoomToFitByWidth();
        
        /// <summary>
        /// For a BStr return, the marshaler builds a managed string from the returned BSTR and then
        /// frees that BSTR. The caller therefore holds only the managed string and has nothing to
        /// release.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(33)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffDateTime();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(34)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffArtist();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(35)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffCopyright();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(36)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffDescription();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(37)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffDocumentName();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(38)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffEquipMake();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(39)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffEquipModel();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(40)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffHostComputer();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(41)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffSoftwareUsed();
        
        /// <summary>
        /// The result is a plain int rather than the TiffCompression enum, so a caller wanting the
        /// enum must cast. Nothing here guarantees the two use the same numbering.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(42)]
        public virtual extern int GetTiffCompression();
        
        /// <summary>
        /// FilePath and Page are positional, and the path is marshaled as a BSTR. Page numbering is
        /// defined by the COM object.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(43)]
        public virtual extern void LoadTiffPage([MarshalAs(UnmanagedType.BStr)] string FilePath, int Page);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(44)]
        public virtual extern bool PrintToDefaultPrinter();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(45)]
        public virtual extern void FitToWindow();
        
        /// <summary>
        /// Three of the four arguments are BSTR strings. Swapping SourcePath, DestinationPath or
        /// Type still compiles, so argument order has to be checked by hand. Success or failure
        /// comes back as the bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(46)]
        public virtual extern bool ExportTiffPage([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath, [MarshalAs(UnmanagedType.BStr)] string Type, int Page);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(47)]
        public virtual extern bool PrintToDefaultPrinterBySize(int Width, int Height);
        
        /// <summary>
        /// Both names are marshaled as BSTRs in the order server, then printer. The BySize overload
        /// below appends Width and Height after them.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(48)]
        public virtual extern bool PrintToPrintServer([MarshalAs(UnmanagedType.BStr)] string PrintServerName, [MarshalAs(UnmanagedType.BStr)] string PrinterName);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(49)]
        public virtual extern bool PrintToPrintServerBySize([MarshalAs(UnmanagedType.BStr)] string PrintServerName, [MarshalAs(UnmanagedType.BStr)] string PrinterName, int Width, int Height);
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(50)]
        public virtual extern void CopyToClipboard();
        
        /// <summary>
        /// The value comes back as a plain 32-bit int with no IntPtr or managed bitmap wrapped
        /// around it. Any conversion or lifetime handling of what it refers to falls to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(51)]
        public virtual extern int CopyToHBITMAP();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(52)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffTitle();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(53)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffBitsPerSample();
        
        /// <summary>
        /// Returns a 16-bit signed short as sent by the COM object. It is not mapped to any enum,
        /// so callers interpret the raw number themselves.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(54)]
        public virtual extern short GetTiffFillOrder();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(55)]
        public virtual extern int GetTiffImageHeight();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(56)]
        public virtual extern int GetTiffImageWidth();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(57)]
        public virtual extern short GetTiffOrientation();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(58)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetTiffPageName();
        
        /// <summary>
        /// Like the other parameterless TIFF getters, it reads whatever page state the object
        /// currently has, not a file named in the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(59)]
        public virtual extern int GetTiffPageNumber();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(60)]
        public virtual extern int GetTiffPhotoMetric();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(61)]
        public virtual extern short GetTiffPlanarConfig();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(62)]
        public virtual extern short GetTiffPredictor();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(63)]
        public virtual extern short GetTiffResolutionUnit();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(64)]
        public virtual extern int GetTiffRowsPerStrip();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(65)]
        public virtual extern int GetTiffSamplesPerPixel();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(66)]
        public virtual extern int GetTiffSubfileType();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(67)]
        public virtual extern int GetTiffXPos();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(68)]
        public virtual extern int GetTiffXResolution();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(69)]
        public virtual extern int GetTiffYPos();
        
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(70)]
        public virtual extern int GetTiffYResolution();
        
        /// <summary>
        /// DispId -552 is the standard DISPID_ABOUTBOX that ActiveX containers use to locate a
        /// control's About command. This is why it stands outside the 11 to 70 run used by the
        /// other members.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-552)]
        public virtual extern void AboutBox();
    }
    
    /// <summary>
    /// The Guid ties this managed enum to its counterpart in the COM type library.
    /// </summary>
    [Guid("03D3C1A9-E44C-4ABC-886D-7C17C26F1ED4")]
    public enum TiffCompression
    {
        /// <summary>
        /// The explicit values fix each name to a number from 0 to 4. Values cross COM as plain
        /// integers, so renumbering or reordering these members would break agreement with the COM
        /// side.
        /// </summary>
        CompressionLZW = 0,
        CompressionCCITT3 = 1,
        CompressionCCITT4 = 2,
        CompressionRle = 3,
        CompressionNone = 4,
    }
}
