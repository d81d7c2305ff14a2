/*
 * Wraps a licensed ActiveX cover-page control as a managed class in which each member is an extern
 * forwarded through COM by its DispId. Most work centres on a 64-bit page value: CreateCpgHandle,
 * LoadCpgFile and CreateOnLoad return it, and most other methods take it back as Cpg. The Text*
 * string properties, the colour flag, GetVersion and the file-to-TIFF conversion take no handle
 * and act on the control instance itself. Events reach managed code through the _DBiCpEvents
 * source interface, and the UI* methods take paint, extent, mouse and key input together with the
 * handle.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace BICPLib
{
	/// <summary>
	/// Runtime-callable wrapper for the licensed cover-page control. The class has no managed body:
	/// ComImport with the Guid tells the runtime to create the COM object by that CLSID, and every
	/// extern member is forwarded to it. Because FLicensed is set, creation can fail where no
	/// licence is available. The DispId values must match the control's dispatch table exactly, so
	/// members must not be renumbered or reordered.
	/// </summary>
	[ComImport, Guid("309C7B7C-5141-472B-91A3-783FBE829DEB"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl), ClassInterface(ClassInterfaceType.None)]
	[ComSourceInterfaces("BICPLib._DBiCpEvents\0\0")]
	public class BiCpClass : _DBiCp, BiCp,
		_DBiCpEvents_Event
	{
		/// <summary>
		/// Each Text* property carries a BSTR in both directions and takes no handle, so its value
		/// is held by the control instance, not by any page handle.
		/// </summary>
		[DispId(1)]
		public virtual extern string TextError
		{
			// The BStr return attribute makes the runtime turn the BSTR the control returns into a
			// managed string for the getter.
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			// In marks the value as input only, so the runtime converts it to a BSTR for the call
			// and copies nothing back afterwards.
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		[DispId(2)]
		public virtual extern string TextWarning
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		[DispId(3)]
		public virtual extern string TextDataFileCorrupt
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		[DispId(4)]
		public virtual extern string TextPrintError
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		[DispId(5)]
		public virtual extern string TextExitMessage
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		/// <summary>
		/// TextCantLoadTiff32Dll, TextCantLoadBitmaniDll and TextCantLoadJPEGDll each keep their
		/// own DispId (6, 7 and 10); if two were swapped, a set would land on the other message.
		/// </summary>
		[DispId(6)]
		public virtual extern string TextCantLoadTiff32Dll
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		[DispId(7)]
		public virtual extern string TextCantLoadBitmaniDll
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		[DispId(8)]
		public virtual extern string TextCantOpenFile
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		[DispId(9)]
		public virtual extern string TextDeleteItem
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		[DispId(10)]
		public virtual extern string TextCantLoadJPEGDll
		{
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
			[param: MarshalAs(UnmanagedType.BStr), In]
			set;
		}
		/// <summary>
		/// PreserveSig keeps these signatures as written, so no call here is rewritten into an
		/// HRESULT-returning form. Results come back as the plain return values and ref parameters
		/// shown, and callers must check them themselves.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(11)]
		public virtual extern void StartEditor([MarshalAs(UnmanagedType.BStr), In] string FileName);
		/// <summary>
		/// Like StartEditor, this takes only a file name and no handle, so it does not depend on a
		/// prior CreateCpgHandle call.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(12)]
		public virtual extern void StartFiller([MarshalAs(UnmanagedType.BStr), In] string FileName);
		/// <summary>
		/// The result is the value the Cpg parameters below expect; keep it as a long, since
		/// narrowing it to int would hand a different value back to the control.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(13)]
		public virtual extern long CreateCpgHandle();
		/// <summary>
		/// The wrapper keeps no list of handles, so nothing on the managed side records whether a
		/// value passed here is still live; callers must track that themselves.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(14)]
		public virtual extern void DestroyCpgHandle([In] long Cpg);
		/// <summary>
		/// Type is a 16-bit short, so an int object-type value must be cast down before the call;
		/// the int result comes straight from the control.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(15)]
		public virtual extern int CreateCpgObj([In] long Cpg, [In] short Type);
		/// <summary>
		/// No object is named here, only the handle, so the object affected is decided by the state
		/// the control keeps for that handle.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(16)]
		public virtual extern int DeleteCpgObj([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(17)]
		public virtual extern void DrawAll([In] long Cpg);
		/// <summary>
		/// Like the other Obj* calls that take only Cpg, this names no object; calls such as
		/// ObjSelect, SetCurrObj or SetCurrObjId are the members here that can move that per-handle
		/// state.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(18)]
		public virtual extern void ObjDraw([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(19)]
		public virtual extern void ObjDrawFrame([In] long Cpg);
		/// <summary>
		/// X and Y are shorts, so points lie in -32768..32767; an int coordinate of 40000 cast
		/// unchecked would wrap to -25536 and select somewhere else.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(20)]
		public virtual extern int ObjSelect([In] long Cpg, [In] short X, [In] short Y);
		/// <summary>
		/// The int result is handed back as the control gives it; the wrapper applies no meaning to
		/// it.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(21)]
		public virtual extern int ObjSelectNext([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(22)]
		public virtual extern void ObjDeselect([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(23)]
		public virtual extern void ObjSelectLast([In] long Cpg);
		/// <summary>
		/// The same short range as ObjSelect applies to the new position.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(24)]
		public virtual extern void ObjSetPos([In] long Cpg, [In] short X, [In] short Y);
		/// <summary>
		/// Width and Height are shorts too, so a size above 32767 cannot be passed without
		/// wrapping.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(25)]
		public virtual extern void ObjSetSize([In] long Cpg, [In] short Width, [In] short Height);
		/// <summary>
		/// Color is a full 32-bit int, unlike the short coordinates, and is passed with no
		/// conversion.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(26)]
		public virtual extern void ObjSetColor([In] long Cpg, [In] int Color);
		/// <summary>
		/// Width is a short here, while ObjGetLineWidth returns an int and UISetLineWidth takes an
		/// int, so a width read back must be narrowed before it is passed in again.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(27)]
		public virtual extern void ObjSetLineWidth([In] long Cpg, [In] short Width);
		/// <summary>
		/// Type is an int here, whereas CreateCpgObj takes its Type as a short.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(28)]
		public virtual extern void ObjSetLineType([In] long Cpg, [In] int Type);
		/// <summary>
		/// The file name is marshalled as an input BSTR; the wrapper does not check that the file
		/// exists.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(29)]
		public virtual extern void ObjSetStampFile([In] long Cpg, [MarshalAs(UnmanagedType.BStr), In] string FileName);
		/// <summary>
		/// X and Y are ref, so C# requires them assigned before the call, for example short x = 0,
		/// y = 0; the control writes the position back into those variables.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(30)]
		public virtual extern void ObjGetPos([In] long Cpg, ref short X, ref short Y);
		/// <summary>
		/// Width and height come back through parameters named X and Y, in the same ref form as
		/// ObjGetPos.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(31)]
		public virtual extern void ObjGetSize([In] long Cpg, ref short X, ref short Y);
		/// <summary>
		/// All four edges come back by ref and each must be initialised first; being shorts, no
		/// edge can hold a value beyond 32767.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(32)]
		public virtual extern void ObjGetRect([In] long Cpg, ref short Left, ref short Top, ref short Right, ref short Bottom);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(33)]
		public virtual extern int ObjGetColor([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(34)]
		public virtual extern int ObjGetLineWidth([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(35)]
		public virtual extern int ObjGetLineType([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(36)]
		public virtual extern int ObjGetObjType([In] long Cpg);
		/// <summary>
		/// The BStr return attribute turns the control's string into a new managed string for the
		/// caller.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(37)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string ObjGetText([In] long Cpg);
		/// <summary>
		/// Char is a 16-bit value, so one call carries one UTF-16 code unit.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(38)]
		public virtual extern void ObjAddChar([In] long Cpg, [In] short Char);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(39)]
		public virtual extern void ObjSetEditMode([In] long Cpg, [In] int Mode);
		/// <summary>
		/// Takes the same short coordinate pair as ObjSelect and returns the control's int
		/// unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(40)]
		public virtual extern int ObjPtInObj([In] long Cpg, [In] short X, [In] short Y);
		/// <summary>
		/// Page is an int, unlike the short coordinates used elsewhere.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(41)]
		public virtual extern void SelectPage([In] long Cpg, [In] int Page);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(42)]
		public virtual extern int GetSaveCount([In] long Cpg);
		/// <summary>
		/// RotateObj90, RotateObj180 and RotateObj270 are separate dispatch entries rather than one
		/// call with an angle, so the angle is fixed by which method is called.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(43)]
		public virtual extern void RotateObj90([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(44)]
		public virtual extern void RotateObj180([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(45)]
		public virtual extern void RotateObj270([In] long Cpg);
		/// <summary>
		/// The Obj* group offers only a horizontal flip; the UI* group below has both
		/// UIFlipHorizontal and UIFlipVertical.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(46)]
		public virtual extern void FlipHorizontalObj([In] long Cpg);
		/// <summary>
		/// DispIds jump from 46 to 48 here; the number must match the control's table, not the
		/// order of members in this class.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(48)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string GetVersion();
		/// <summary>
		/// Width and Height are ints here, unlike the short sizes of ObjSetSize, so a host size
		/// passes without narrowing.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(49)]
		public virtual extern void UISetExtent([In] long Cpg, [In] int Width, [In] int Height);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(50)]
		public virtual extern void UIOnPaint([In] long Cpg);
		/// <summary>
		/// Same ref pattern as ObjGetRect: initialise all four shorts, then read the edges the
		/// control wrote back.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(51)]
		public virtual extern void UIGetUpdateRect([In] long Cpg, ref short Left, ref short Top, ref short Right, ref short Bottom);
		/// <summary>
		/// UIRotate90, UIRotate180 and UIRotate270 mirror the RotateObj* calls but sit in the UI*
		/// group, each with its own DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(52)]
		public virtual extern void UIRotate90([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(53)]
		public virtual extern void UIRotate180([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(54)]
		public virtual extern void UIRotate270([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(55)]
		public virtual extern void UIFlipHorizontal([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(56)]
		public virtual extern void UIFlipVertical([In] long Cpg);
		/// <summary>
		/// Each mouse handler takes short X and Y, so int client coordinates must be cast down
		/// before the call; the bool result comes straight from the control.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(57)]
		public virtual extern bool UIOnLButtonDown([In] long Cpg, [In] short X, [In] short Y);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(58)]
		public virtual extern bool UIOnLButtonUp([In] long Cpg, [In] short X, [In] short Y);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(59)]
		public virtual extern bool UIOnLButtonDblClk([In] long Cpg, [In] short X, [In] short Y);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(60)]
		public virtual extern bool UIOnMouseMove([In] long Cpg, [In] short X, [In] short Y);
		/// <summary>
		/// Char is a short as in ObjAddChar, so a value above 32767 wraps when cast: 0xFFFF arrives
		/// as -1.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(61)]
		public virtual extern bool UIOnKeyDown([In] long Cpg, [In] short Char);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(62)]
		public virtual extern bool UIOnChar([In] long Cpg, [In] short Char);
		/// <summary>
		/// UISetColor, UISetLineType and UISetLineWidth return a bool, whereas ObjSetColor and the
		/// other Obj* setters return nothing.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(63)]
		public virtual extern bool UISetColor([In] long Cpg, [In] int NewColor);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(64)]
		public virtual extern bool UISetLineType([In] long Cpg, [In] int NewType);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(65)]
		public virtual extern bool UISetLineWidth([In] long Cpg, [In] int NewWidth);
		/// <summary>
		/// UISetChange, UISetRecalc and UIEnableDrawFrames take a bool and return nothing, so the
		/// caller gets no result back from them.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(66)]
		public virtual extern void UISetChange([In] long Cpg, [In] bool Changed);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(67)]
		public virtual extern void UISetRecalc([In] long Cpg, [In] bool Enable);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(68)]
		public virtual extern void UIEnableDrawFrames([In] long Cpg, [In] bool Enable);
		/// <summary>
		/// The int result is wider than the short Width that ObjSetLineWidth accepts.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(69)]
		public virtual extern int UIGetLineWidth([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(70)]
		public virtual extern int UIGetLineType([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(71)]
		public virtual extern int UIGetColor([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(72)]
		public virtual extern int UIGetType([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(73)]
		public virtual extern bool UIGetSaved([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(74)]
		public virtual extern bool UIIsChanged([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(75)]
		public virtual extern void UISetId([In] long Cpg, [In] int ID);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(76)]
		public virtual extern int UIGetId([In] long Cpg);
		/// <summary>
		/// CpType is an int; GetPropCpType further down returns an int of the same kind but takes
		/// no handle.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(77)]
		public virtual extern void UISetCpType([In] long Cpg, [In] int CpType);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(78)]
		public virtual extern int UIGetCpType([In] long Cpg);
		/// <summary>
		/// The title goes in as an input BSTR and UIGetTitle returns one as a new managed string.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(79)]
		public virtual extern void UISetTitle([In] long Cpg, [MarshalAs(UnmanagedType.BStr), In] string Str);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(80)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string UIGetTitle([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(81)]
		public virtual extern void UISetFlag([In] long Cpg, [In] int Flag);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(82)]
		public virtual extern void UISetGridValue([In] long Cpg, [In] int NewGrid);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(83)]
		public virtual extern void UISortEdit([In] long Cpg);
		/// <summary>
		/// UIFirstEdit starts an enumeration and UINextEdit continues it. Both return the position
		/// through X and Y, and the bool result tells whether a position was produced. Call
		/// UIFirstEdit before UINextEdit.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(84)]
		public virtual extern bool UIFirstEdit([In] long Cpg, ref short X, ref short Y);
		/// <summary>
		/// Typical loop: call UIFirstEdit once, then UINextEdit while it returns true, reusing the
		/// same ref X and Y variables for each step.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(85)]
		public virtual extern bool UINextEdit([In] long Cpg, ref short X, ref short Y);
		/// <summary>
		/// Takes no handle, so it can be called before any page handle exists.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(86)]
		public virtual extern bool IsDLLRun();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(87)]
		public virtual extern bool SetTextAlign([In] long Cpg, [In] int NewType);
		/// <summary>
		/// FindFirst must come before FindNext, by the same first/next pattern as UIFirstEdit.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(88)]
		public virtual extern bool FindFirst([In] long Cpg);
		/// <summary>
		/// Neither FindFirst nor FindNext returns a position; the bool is their only result from
		/// the call itself.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(89)]
		public virtual extern bool FindNext([In] long Cpg);
		/// <summary>
		/// ObjGetProperty returns a bool while ObjSetProperty returns an int, so the two results
		/// must be checked in different ways.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(90)]
		public virtual extern bool ObjGetProperty([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(91)]
		public virtual extern int ObjSetProperty([In] long Cpg);
		/// <summary>
		/// Returns a page handle for the loaded file, in the same 64-bit form as CreateCpgHandle.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(92)]
		public virtual extern long LoadCpgFile([MarshalAs(UnmanagedType.BStr), In] string File);
		/// <summary>
		/// GetPropCpType and GetPropObjType take no handle, unlike UIGetCpType and ObjGetObjType.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(93)]
		public virtual extern int GetPropCpType();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(94)]
		public virtual extern int GetPropObjType();
		/// <summary>
		/// Takes the same handle value as DestroyCpgHandle; the wrapper does not decide which of
		/// the two a given handle needs.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(95)]
		public virtual extern void CloseCpg([In] long Cpg);
		/// <summary>
		/// The text goes in as an input BSTR; the int result is returned without being interpreted.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(96)]
		public virtual extern int SetPropText([In] long Cpg, [MarshalAs(UnmanagedType.BStr), In] string String);
		/// <summary>
		/// Converts a cover-page file to a TIFF file without needing a handle. FaxDpi is passed
		/// through to the control unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(97)]
		public virtual extern bool SaveCpgFileToTiff([MarshalAs(UnmanagedType.BStr), In] string cpgFn, [MarshalAs(UnmanagedType.BStr), In] string tiffFn, [In] int FaxDpi);
		/// <summary>
		/// Unlike SaveCpgFileToTiff, this works from an open handle rather than a source file name.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(98)]
		public virtual extern bool SaveCpgFile([In] long Cpg, [MarshalAs(UnmanagedType.BStr), In] string FileName);
		/// <summary>
		/// Str is marshalled as an input BSTR, and Max is an int limit handed to the control.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(99)]
		public virtual extern int GetSaveData([In] long Cpg, [MarshalAs(UnmanagedType.BStr), In] string Str, [In] int Max);
		/// <summary>
		/// Builds a page handle from string data. Length is passed separately from the string.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(100)]
		public virtual extern long CreateOnLoad([MarshalAs(UnmanagedType.BStr), In] string Str, [In] int Length);
		/// <summary>
		/// Exports an open handle to TIFF. FileType is passed through to the control unchanged.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(101)]
		public virtual extern bool SaveCpgToTiff([In] long Cpg, [MarshalAs(UnmanagedType.BStr), In] string File, [In] int FaxDpi, [In] int FileType);
		/// <summary>
		/// The colour flag is not tied to a handle, so it applies to this control instance as a
		/// whole.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(102)]
		public virtual extern void SetColorFlag([In] bool Color);
		/// <summary>
		/// No handle is involved, so this reads the same instance-wide flag that SetColorFlag sets.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(103)]
		public virtual extern bool GetColorFlag();
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(104)]
		public virtual extern bool GetFilled([In] long Cpg);
		/// <summary>
		/// Filled is a bool for the object reached through the handle; GetFilled reads it back the
		/// same way.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(105)]
		public virtual extern void SetFilled([In] long Cpg, [In] bool Filled);
		/// <summary>
		/// Bmp is passed as a 64-bit value, so a native handle must be widened to long before the
		/// call.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(106)]
		public virtual extern bool UISetImage([In] long Cpg, [In] long Bmp);
		/// <summary>
		/// The bitmap handle is passed as a long, like Bmp in UISetImage.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(107)]
		public virtual extern void ObjSetStampBMP([In] long Cpg, [In] long hBitmap);
		/// <summary>
		/// The DIB handle is passed as a long, like the other image handles.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(108)]
		public virtual extern void ObjSetStampDIB([In] long Cpg, [In] long hDIB);
		/// <summary>
		/// SetCurrObjId (109) and SetCurrObj (111) share the same signature, so calling the wrong
		/// one still compiles and only the DispId tells them apart.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(109)]
		public virtual extern void SetCurrObjId([In] long Cpg, [In] int ID);
		/// <summary>
		/// Returns the int ID the control holds as current for the handle.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(110)]
		public virtual extern int GetCurrObjId([In] long Cpg);
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(111)]
		public virtual extern void SetCurrObj([In] long Cpg, [In] int ID);
		/// <summary>
		/// DispId -552 is the standard OLE dispatch id for AboutBox, which containers use to find
		/// the control's about dialog.
		/// </summary>
		[MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(-552)]
		public virtual extern void AboutBox();
	}
}
