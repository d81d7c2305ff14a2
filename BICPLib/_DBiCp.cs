/*
 * Declares, for .NET interop, a COM dispatch interface implemented by an external component: the
 * runtime finds each member by its DispId through IDispatch::Invoke, not by vtable slot.
 * CreateCpgHandle, LoadCpgFile and CreateOnLoad return a 64-bit long, the same type that most
 * other members take as their first argument, Cpg. A caller obtains one of these values and passes
 * it to the members that create, select, draw, transform, query and save objects, and to the UI
 * members that forward paint, mouse and keyboard input. DestroyCpgHandle and CloseCpg take such a
 * value back. A few members take no Cpg at all, including the ten message-text properties, the
 * string members and GetVersion, AboutBox, IsDLLRun, GetPropCpType, GetPropObjType, SetColorFlag
 * and GetColorFlag; any state they read or change is not tied to a Cpg argument. Strings cross as
 * BSTRs, and most coordinates cross as 16-bit shorts.
 */
namespace BICPLib
{
    
    
    /// <summary>
    /// ComImport means no .NET code implements this interface; objects come from the COM component
    /// that the GUID identifies. Because the interface is IDispatch-only, each call is bound by its
    /// DispId. Renaming or reordering members here does not break calls, but changing a DispId or a
    /// parameter type changes what the component receives.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F9B877A8-DD44-4E9C-8083-2D1514A6C075")]
    [System.Runtime.InteropServices.InterfaceTypeAttribute(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4112)))]
    public interface _DBiCp
    {
        
        /// <summary>
        /// TextError and the other nine Text properties, with DispIds 1 to 10, are each a string
        /// read and written through the component. A null string assigned from C# crosses as a null
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        string TextError
        {
            // The return-targeted MarshalAs applies to the getter's result, so the component's
            // BSTR comes back as a .NET string.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // The param-targeted MarshalAs applies to the setter's implicit value parameter, so an
            // assigned string goes out as a BSTR. The Text properties below repeat this getter and
            // setter pattern.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// TextWarning is stored and read through the component, like TextError. No .NET field
        /// backs it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        string TextWarning
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// TextDataFileCorrupt follows the same BSTR get and set shape, with the next DispId in the
        /// run.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        string TextDataFileCorrupt
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        string TextPrintError
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        string TextExitMessage
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// The names TextCantLoadTiff32Dll, TextCantLoadBitmaniDll and TextCantLoadJPEGDll stand as
        /// the component publishes them. A caller binds to their DispIds 6, 7 and 10, not to their
        /// spelling.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        string TextCantLoadTiff32Dll
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        string TextCantLoadBitmaniDll
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        string TextCantOpenFile
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// TextDeleteItem is the only Text property between DispIds 1 and 10 whose name does not
        /// begin with TextCant or end in Error or Message.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        string TextDeleteItem
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        string TextCantLoadJPEGDll
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// DispIds run from 1 to 111 with 47 absent between FlipHorizontalObj and GetVersion; a
        /// new member must not reuse a number the component already assigns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void StartEditor([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// StartFiller has the same shape as StartEditor: one BSTR file name, no Cpg and no return
        /// value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void StartFiller([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// C# long is 64 bits in both 32-bit and 64-bit processes, so the value returned here keeps
        /// its full width when it is passed back as Cpg.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        long CreateCpgHandle();
        
        /// <summary>
        /// DestroyCpgHandle takes a value of the type that CreateCpgHandle returns and returns
        /// nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void DestroyCpgHandle(long Cpg);
        
        /// <summary>
        /// Type is a 16-bit short here, while ObjGetObjType and GetPropObjType return int. A value
        /// read from either of those needs an explicit (short) cast before it can be passed back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int CreateCpgObj(long Cpg, short Type);
        
        /// <summary>
        /// Only the Cpg is passed, so the object acted on comes from state the component keeps for
        /// that Cpg, not from an argument of this call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int DeleteCpgObj(long Cpg);
        
        /// <summary>
        /// DrawAll, ObjDraw and ObjDrawFrame take no device context or window argument, so the
        /// drawing target must already be known to the component for that Cpg.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void DrawAll(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjDraw(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(19)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjDrawFrame(long Cpg);
        
        /// <summary>
        /// X and Y are shorts, so they range from -32768 to 32767. A Windows Forms mouse position
        /// arrives as int and needs a cast; an unchecked (short)40000 wraps to 40000 - 65536 =
        /// -25536.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int ObjSelect(long Cpg, short X, short Y);
        
        /// <summary>
        /// ObjSelectNext takes no position, so it advances from the selection state held for the
        /// Cpg. ObjSelect and ObjSelectLast are its position-based and end-based neighbours.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int ObjSelectNext(long Cpg);
        
        /// <summary>
        /// ObjDeselect takes only the Cpg and clears whatever selection the component tracks for
        /// it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjDeselect(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSelectLast(long Cpg);
        
        /// <summary>
        /// The position uses the same 16-bit short range as ObjSelect. ObjGetPos returns the values
        /// through refs of the same type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSetPos(long Cpg, short X, short Y);
        
        /// <summary>
        /// Width and Height are shorts, so the largest size accepted here is 32767. UISetExtent
        /// takes int, so its extents are not held to that limit.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSetSize(long Cpg, short Width, short Height);
        
        /// <summary>
        /// Color is an int, the same type that ObjGetColor returns and UISetColor takes, so a value
        /// can round-trip without a cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSetColor(long Cpg, int Color);
        
        /// <summary>
        /// Width is a short here, but ObjGetLineWidth and UIGetLineWidth return int. A value read
        /// back needs a (short) cast before it is passed in again.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSetLineWidth(long Cpg, short Width);
        
        /// <summary>
        /// Type is an int and matches the return type of ObjGetLineType.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSetLineType(long Cpg, int Type);
        
        /// <summary>
        /// ObjSetStampFile passes the stamp source as a BSTR path. ObjSetStampBMP and
        /// ObjSetStampDIB pass it as a long handle instead.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSetStampFile(long Cpg, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// Results come back through the ref arguments, so the caller must pass assigned variables.
        /// For example, short x = 0, y = 0; then ObjGetPos(cpg, ref x, ref y) leaves the
        /// component's values in x and y.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjGetPos(long Cpg, ref short X, ref short Y);
        
        /// <summary>
        /// Like ObjGetPos, this returns two shorts through refs. The parameters keep the names X
        /// and Y even though ObjSetSize names its inputs Width and Height.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjGetSize(long Cpg, ref short X, ref short Y);
        
        /// <summary>
        /// The four refs are filled in the order Left, Top, Right, Bottom, the same order and types
        /// that UIGetUpdateRect uses.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjGetRect(long Cpg, ref short Left, ref short Top, ref short Right, ref short Bottom);
        
        /// <summary>
        /// ObjGetColor, ObjGetLineWidth, ObjGetLineType and ObjGetObjType each take only the Cpg
        /// and return an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int ObjGetColor(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(34)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int ObjGetLineWidth(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int ObjGetLineType(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int ObjGetObjType(long Cpg);
        
        /// <summary>
        /// A null BSTR from the component arrives as a null .NET string, so callers should check
        /// for null before using the text.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string ObjGetText(long Cpg);
        
        /// <summary>
        /// Char is a 16-bit short, so a C# char needs an explicit cast, as in (short)'A' = 65.
        /// Characters above 0x7FFF come out negative; U+FF21 (65313) becomes 65313 - 65536 = -223.
        /// UIOnKeyDown and UIOnChar take the same type.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjAddChar(long Cpg, short Char);
        
        /// <summary>
        /// Mode is a plain int. The declaration lists no allowed values.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(39)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSetEditMode(long Cpg, int Mode);
        
        /// <summary>
        /// This takes the same short X and Y range as ObjSelect but returns an int, not a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int ObjPtInObj(long Cpg, short X, short Y);
        
        /// <summary>
        /// Page is an int. It is the only page-related input anywhere in the interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(41)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void SelectPage(long Cpg, int Page);
        
        /// <summary>
        /// GetSaveCount returns an int for the Cpg. No Save member in the interface reads this
        /// count as an argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(42)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int GetSaveCount(long Cpg);
        
        /// <summary>
        /// Rotations by 90, 180 and 270 are three separate members, each taking only the Cpg. An
        /// angle cannot be passed as an argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(43)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void RotateObj90(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(44)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void RotateObj180(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(45)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void RotateObj270(long Cpg);
        
        /// <summary>
        /// At the object level only a horizontal flip is declared. The UI group below offers both
        /// UIFlipHorizontal and UIFlipVertical.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(46)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void FlipHorizontalObj(long Cpg);
        
        /// <summary>
        /// GetVersion takes no Cpg, so it can be called before any Cpg value exists. The result is
        /// a BSTR marshaled to a string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(48)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetVersion();
        
        /// <summary>
        /// Width and Height are ints, unlike the short sizes and coordinates the object and mouse
        /// members take.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(49)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UISetExtent(long Cpg, int Width, int Height);
        
        /// <summary>
        /// UIOnPaint takes no device context, so a paint handler passes only the Cpg.
        /// UIGetUpdateRect then returns a rectangle through four short refs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(50)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UIOnPaint(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(51)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UIGetUpdateRect(long Cpg, ref short Left, ref short Top, ref short Right, ref short Bottom);
        
        /// <summary>
        /// UIRotate90, UIRotate180, UIRotate270, UIFlipHorizontal and UIFlipVertical each take only
        /// the Cpg and return nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(52)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UIRotate90(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(53)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UIRotate180(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(54)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UIRotate270(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(55)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UIFlipHorizontal(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(56)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UIFlipVertical(long Cpg);
        
        /// <summary>
        /// The mouse members UIOnLButtonDown, UIOnLButtonUp, UIOnLButtonDblClk and UIOnMouseMove
        /// all take short X and Y, so the 16-bit wrap shown at ObjSelect applies to them too. Each
        /// returns a bool, not a void.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(57)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UIOnLButtonDown(long Cpg, short X, short Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(58)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UIOnLButtonUp(long Cpg, short X, short Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(59)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UIOnLButtonDblClk(long Cpg, short X, short Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(60)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UIOnMouseMove(long Cpg, short X, short Y);
        
        /// <summary>
        /// UIOnKeyDown and UIOnChar take a short Char, with the same cast and sign rules as
        /// ObjAddChar.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(61)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UIOnKeyDown(long Cpg, short Char);
        
        [System.Runtime.InteropServices.DispIdAttribute(62)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UIOnChar(long Cpg, short Char);
        
        /// <summary>
        /// UISetColor, UISetLineType and UISetLineWidth take int values and return bool. Their
        /// object-level counterparts return void, and ObjSetLineWidth takes a short.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(63)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UISetColor(long Cpg, int NewColor);
        
        [System.Runtime.InteropServices.DispIdAttribute(64)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UISetLineType(long Cpg, int NewType);
        
        [System.Runtime.InteropServices.DispIdAttribute(65)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UISetLineWidth(long Cpg, int NewWidth);
        
        /// <summary>
        /// UISetChange takes a bool. UIIsChanged is the bool member with the matching name, but
        /// whether it reads this value back is decided inside the component.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(66)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UISetChange(long Cpg, bool Changed);
        
        /// <summary>
        /// UISetRecalc and UIEnableDrawFrames each take a single bool Enable and return nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(67)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UISetRecalc(long Cpg, bool Enable);
        
        [System.Runtime.InteropServices.DispIdAttribute(68)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UIEnableDrawFrames(long Cpg, bool Enable);
        
        /// <summary>
        /// UIGetLineWidth, UIGetLineType, UIGetColor and UIGetType return int. These match the int
        /// parameters of the UISet members, so values round-trip without casts.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(69)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int UIGetLineWidth(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(70)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int UIGetLineType(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(71)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int UIGetColor(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(72)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int UIGetType(long Cpg);
        
        /// <summary>
        /// UIGetSaved and UIIsChanged each return a bool for the Cpg and take no other argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(73)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UIGetSaved(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(74)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UIIsChanged(long Cpg);
        
        /// <summary>
        /// The ID set here is an int read back by UIGetId. SetCurrObjId and GetCurrObjId at DispIds
        /// 109 and 110 form a separate int pair.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(75)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UISetId(long Cpg, int ID);
        
        [System.Runtime.InteropServices.DispIdAttribute(76)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int UIGetId(long Cpg);
        
        /// <summary>
        /// CpType is an int. UIGetCpType reads a value for a given Cpg, while GetPropCpType takes
        /// no Cpg argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(77)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UISetCpType(long Cpg, int CpType);
        
        [System.Runtime.InteropServices.DispIdAttribute(78)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int UIGetCpType(long Cpg);
        
        /// <summary>
        /// The title goes out as a BSTR, and UIGetTitle returns a BSTR, which arrives as null if
        /// the component returns a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(79)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UISetTitle(long Cpg, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Str);
        
        [System.Runtime.InteropServices.DispIdAttribute(80)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string UIGetTitle(long Cpg);
        
        /// <summary>
        /// UISetFlag has no getter in this interface, so a caller that needs the value must track
        /// it itself.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(81)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UISetFlag(long Cpg, int Flag);
        
        /// <summary>
        /// NewGrid is an int. The interface declares no member that reads the grid value back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(82)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UISetGridValue(long Cpg, int NewGrid);
        
        /// <summary>
        /// UISortEdit takes only the Cpg and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(83)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void UISortEdit(long Cpg);
        
        /// <summary>
        /// UIFirstEdit and UINextEdit each return a bool and pass a short position out through two
        /// refs. A caller that walks the positions calls UIFirstEdit and then UINextEdit, and the
        /// bool is the only stop signal either gives.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(84)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UIFirstEdit(long Cpg, ref short X, ref short Y);
        
        [System.Runtime.InteropServices.DispIdAttribute(85)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UINextEdit(long Cpg, ref short X, ref short Y);
        
        /// <summary>
        /// IsDLLRun takes no arguments, so it can be called before any Cpg exists.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(86)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool IsDLLRun();
        
        /// <summary>
        /// SetTextAlign returns bool like the UISet members, although its name has no UI prefix.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(87)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool SetTextAlign(long Cpg, int NewType);
        
        /// <summary>
        /// FindFirst and FindNext take only the Cpg and return bool, so any match they find stays
        /// in component state, not in an out value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(88)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool FindFirst(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(89)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool FindNext(long Cpg);
        
        /// <summary>
        /// ObjGetProperty and ObjSetProperty carry no values of their own. GetPropCpType,
        /// GetPropObjType and SetPropText take or return the individual values, and GetPropCpType
        /// and GetPropObjType need no Cpg.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(90)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool ObjGetProperty(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(91)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int ObjSetProperty(long Cpg);
        
        /// <summary>
        /// LoadCpgFile returns a long of the type used as Cpg elsewhere, from a BSTR path.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(92)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        long LoadCpgFile([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string File);
        
        [System.Runtime.InteropServices.DispIdAttribute(93)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int GetPropCpType();
        
        /// <summary>
        /// GetPropObjType returns int, like ObjGetObjType. Both need a (short) cast before either
        /// value is passed to CreateCpgObj.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(94)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int GetPropObjType();
        
        /// <summary>
        /// CloseCpg takes a Cpg-typed value and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(95)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void CloseCpg(long Cpg);
        
        /// <summary>
        /// The text goes out as a BSTR, and the int result is returned to the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(96)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int SetPropText(long Cpg, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string String);
        
        /// <summary>
        /// SaveCpgFileToTiff works from two file paths and takes no Cpg. SaveCpgToTiff takes a Cpg
        /// and adds a FileType int, while both share the int FaxDpi.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(97)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool SaveCpgFileToTiff([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string cpgFn, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string tiffFn, int FaxDpi);
        
        /// <summary>
        /// SaveCpgFile returns a bool, so a caller can test the outcome directly, unlike the void
        /// drawing and transform calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(98)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool SaveCpgFile(long Cpg, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// Str is passed by value and not by ref, so the call cannot reassign the caller's string
        /// variable. Max is an int count, and the int result is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(99)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int GetSaveData(long Cpg, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Str, int Max);
        
        /// <summary>
        /// CreateOnLoad takes a BSTR together with a separate int Length and returns a long of the
        /// Cpg type, like LoadCpgFile.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(100)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        long CreateOnLoad([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Str, int Length);
        
        /// <summary>
        /// FaxDpi and FileType are plain ints. The declaration fixes no allowed values for either.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(101)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool SaveCpgToTiff(long Cpg, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string File, int FaxDpi, int FileType);
        
        /// <summary>
        /// SetColorFlag takes no Cpg, so the flag it sets is not tied to any Cpg argument.
        /// GetColorFlag reads a bool the same way.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(102)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void SetColorFlag(bool Color);
        
        [System.Runtime.InteropServices.DispIdAttribute(103)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool GetColorFlag();
        
        /// <summary>
        /// GetFilled and SetFilled form a bool pair for one Cpg.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(104)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool GetFilled(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(105)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void SetFilled(long Cpg, bool Filled);
        
        /// <summary>
        /// Both arguments are longs. A .NET IntPtr handle, such as the one Bitmap.GetHbitmap
        /// returns, has to be converted with ToInt64 before it is passed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(106)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        bool UISetImage(long Cpg, long Bmp);
        
        /// <summary>
        /// hBitmap is a long, so an IntPtr needs ToInt64 here as well. ObjSetStampDIB takes its
        /// handle the same way.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(107)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSetStampBMP(long Cpg, long hBitmap);
        
        [System.Runtime.InteropServices.DispIdAttribute(108)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void ObjSetStampDIB(long Cpg, long hDIB);
        
        /// <summary>
        /// SetCurrObjId and SetCurrObj both take a Cpg and an int ID. GetCurrObjId returns an int.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(109)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void SetCurrObjId(long Cpg, int ID);
        
        [System.Runtime.InteropServices.DispIdAttribute(110)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        int GetCurrObjId(long Cpg);
        
        [System.Runtime.InteropServices.DispIdAttribute(111)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void SetCurrObj(long Cpg, int ID);
        
        /// <summary>
        /// The negative DispId is a reserved stock identifier outside the 1 to 111 run, and the
        /// call takes no arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall|System.Runtime.CompilerServices.MethodImplOptions.PreserveSig)]
        void AboutBox();
    }
}
