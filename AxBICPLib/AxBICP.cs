/*
 * Hosts an ActiveX control as a Windows Forms control by deriving from AxHost, and gives typed
 * .NET access to its properties and methods. The constructor passes the control's class id to
 * AxHost and registers AboutBox as the about-box handler. AxHost then calls AttachInterfaces,
 * which stores the control's _DBiCp dispatch interface in ocx. CreateSink connects an event
 * multicaster to the control's _DBiCpEvents connection point, and DetachSink disconnects it on
 * teardown. Each public property and method first checks ocx and throws
 * InvalidActiveXStateException if it is null. Otherwise it forwards its arguments unchanged and
 * returns the control's result, keeping no state of its own beyond these three fields.
 */
namespace AxBICPLib
{
	using System;
	using System.Runtime.InteropServices;
	using System.ComponentModel;
	using System.Windows.Forms;

	/// <summary>
	/// DesignTimeVisible(true) lets the designer show the wrapper as a visual control.
	/// ClsidAttribute records the class id that identifies which ActiveX control this wrapper is
	/// for.
	/// </summary>
	[ DesignTimeVisible( true ) , System.Windows.Forms.AxHost.ClsidAttribute( "{309c7b7c-5141-472b-91a3-783fbe829deb}" ) ]
	public class AxBiCp : AxHost
	{
		/// <summary>
		/// The control's dispatch interface, set only by AttachInterfaces. It stays null until
		/// then, or for good if the cast there fails. While it is null, every public member throws
		/// instead of calling through.
		/// </summary>
		private BICPLib._DBiCp ocx;
		/// <summary>
		/// Sink object handed to the control's connection point in CreateSink. It is built with a
		/// reference to this wrapper, and the control's _DBiCpEvents calls are delivered to it. It
		/// is kept in a field so the sink lives as long as the connection.
		/// </summary>
		private AxBICPLib.AxBiCpEventMulticaster eventMulticaster;
		/// <summary>
		/// Handle to the event connection made in CreateSink. DetachSink needs it to disconnect, so
		/// it must outlive the call that created it.
		/// </summary>
		private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

		/// <summary>
		/// Passes the same class id as the attribute, without braces, to AxHost, which uses it to
		/// create the underlying control. No member of the control is usable until AxHost has
		/// created it and AttachInterfaces has run.
		/// </summary>
		public AxBiCp() :
				base("309c7b7c-5141-472b-91a3-783fbe829deb") 
		{
			// Routes AxHost's about-box request to the AboutBox method below. That method throws
			// if ocx is still null, so the about box works only after the control is attached.
			SetAboutBoxDelegate( new System.Windows.Forms.AxHost.AboutBoxDelegate( AboutBox ) );
		}

		/// <summary>
		/// DispId(1) fixes the dispatch id for this member. The Hidden setting stops the designer
		/// from writing the property into generated initialisation code, so any value must be
		/// assigned at run time after the control exists.
		/// </summary>
		[ DispId(1) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextError
		{
			get
			{
				// ocx is null before AttachInterfaces has stored the interface, or if that step
				// failed. The exception names the member and marks the access as a property read,
				// so the caller can see which access hit an unattached control.
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextError" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				// Reads through to the control on every access. The wrapper caches nothing, so the
				// value reflects whatever the control holds at that moment.
				return ocx.TextError;
			}
			set
			{
				if ( ocx == null )
				{
					// Same guard as the getter, but tagged PropertySet so the failing access is
					// reported as a write.
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextError" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				// The value is forwarded unchanged and is not kept by the wrapper. A later read
				// comes back from the control, not from this assignment.
				ocx.TextError = value;
			}
		}

		/// <summary>
		/// Same read/write pass-through and null guard as TextError, under dispatch id 2.
		/// </summary>
		[ DispId(2) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextWarning
		{
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextWarning" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				return ocx.TextWarning;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextWarning" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				ocx.TextWarning = value;
			}
		}

		/// <summary>
		/// Dispatch id 3. The guard and forwarding follow the same pattern as the properties above.
		/// </summary>
		[ DispId(3) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextDataFileCorrupt
		{
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextDataFileCorrupt" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				return ocx.TextDataFileCorrupt;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextDataFileCorrupt" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				ocx.TextDataFileCorrupt = value;
			}
		}

		/// <summary>
		/// Dispatch id 4, same pass-through pattern.
		/// </summary>
		[ DispId(4) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextPrintError
		{
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextPrintError" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				return ocx.TextPrintError;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextPrintError" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				ocx.TextPrintError = value;
			}
		}

		/// <summary>
		/// Dispatch id 5, same pass-through pattern.
		/// </summary>
		[ DispId(5) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextExitMessage
		{
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextExitMessage" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				return ocx.TextExitMessage;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextExitMessage" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				ocx.TextExitMessage = value;
			}
		}

		/// <summary>
		/// Dispatch id 6, same pass-through pattern.
		/// </summary>
		[ DispId(6) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextCantLoadTiff32Dll
		{
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextCantLoadTiff32Dll" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				return ocx.TextCantLoadTiff32Dll;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextCantLoadTiff32Dll" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				ocx.TextCantLoadTiff32Dll = value;
			}
		}

		/// <summary>
		/// Dispatch id 7, same pass-through pattern.
		/// </summary>
		[ DispId(7) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextCantLoadBitmaniDll
		{
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextCantLoadBitmaniDll" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				return ocx.TextCantLoadBitmaniDll;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextCantLoadBitmaniDll" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				ocx.TextCantLoadBitmaniDll = value;
			}
		}

		/// <summary>
		/// Dispatch id 8, same pass-through pattern.
		/// </summary>
		[ DispId(8) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextCantOpenFile
		{
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextCantOpenFile" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				return ocx.TextCantOpenFile;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextCantOpenFile" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				ocx.TextCantOpenFile = value;
			}
		}

		/// <summary>
		/// Dispatch id 9, same pass-through pattern.
		/// </summary>
		[ DispId(9) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextDeleteItem
		{
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextDeleteItem" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				return ocx.TextDeleteItem;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextDeleteItem" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				ocx.TextDeleteItem = value;
			}
		}

		/// <summary>
		/// Dispatch id 10, the last of the ten string properties (ids 1 to 10). None of the methods
		/// below carry a DispId attribute.
		/// </summary>
		[ DispId(10) , DesignerSerializationVisibility( DesignerSerializationVisibility.Hidden ) ]
		virtual public string TextCantLoadJPEGDll
		{
			get
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextCantLoadJPEGDll" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertyGet );
				}
				return ocx.TextCantLoadJPEGDll;
			}
			set
			{
				if ( ocx == null )
				{
					throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "TextCantLoadJPEGDll" , System.Windows.Forms.AxHost.ActiveXInvokeKind.PropertySet );
				}
				ocx.TextCantLoadJPEGDll = value;
			}
		}

		/// <summary>
		/// Returns the control's bool unchanged. The wrapper holds no position between FindFirst
		/// and FindNext, so any state linking the two calls lives inside the control.
		/// </summary>
		virtual public bool FindFirst(long cpg)
		{
			if ( ocx == null )
			{
				// MethodInvoke marks the failed access as a method call rather than a property get
				// or set. Every method below uses the same guard with its own name.
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FindFirst" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.FindFirst( cpg );
			return returnObj;
		}

		/// <summary>
		/// Takes the same long cpg argument as FindFirst and passes it straight through. The
		/// wrapper does nothing to carry progress from the earlier call.
		/// </summary>
		virtual public bool FindNext(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FindNext" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.FindNext( cpg );
			return returnObj;
		}

		/// <summary>
		/// Returns a bool while the matching ObjSetProperty returns an int. Each result is passed
		/// back exactly as the control gives it.
		/// </summary>
		virtual public bool ObjGetProperty(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjGetProperty" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.ObjGetProperty( cpg );
			return returnObj;
		}

		virtual public int ObjSetProperty(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetProperty" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.ObjSetProperty( cpg );
			return returnObj;
		}

		/// <summary>
		/// Returns the control's long result unchanged. It has the same long type that most methods
		/// here take as their cpg argument.
		/// </summary>
		virtual public long LoadCpgFile(string file)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "LoadCpgFile" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			long returnObj = ocx.LoadCpgFile( file );
			return returnObj;
		}

		/// <summary>
		/// Takes no cpg argument, so the value comes from the control as a whole rather than from a
		/// value chosen by the caller.
		/// </summary>
		virtual public int GetPropCpType()
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetPropCpType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.GetPropCpType();
			return returnObj;
		}

		virtual public int GetPropObjType()
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetPropObjType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.GetPropObjType();
			return returnObj;
		}

		/// <summary>
		/// Returns nothing, so the caller gets no success flag from this wrapper. Only an exception
		/// raised by the call itself would report a problem.
		/// </summary>
		virtual public void CloseCpg(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CloseCpg" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.CloseCpg( cpg );
		}

		/// <summary>
		/// The @ prefix lets the C# keyword string serve as a parameter name. The text is forwarded
		/// unchanged along with cpg, and the int result is returned.
		/// </summary>
		virtual public int SetPropText(long cpg, string @string)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetPropText" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.SetPropText( cpg , @string );
			return returnObj;
		}

		/// <summary>
		/// Takes two file names and a dpi value instead of a cpg value. All three are forwarded
		/// unchecked, so any validation of paths or dpi is up to the control.
		/// </summary>
		virtual public bool SaveCpgFileToTiff(string cpgFn, string tiffFn, int faxDpi)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SaveCpgFileToTiff" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.SaveCpgFileToTiff( cpgFn , tiffFn , faxDpi );
			return returnObj;
		}

		virtual public bool SaveCpgFile(long cpg, string fileName)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SaveCpgFile" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.SaveCpgFile( cpg , fileName );
			return returnObj;
		}

		/// <summary>
		/// Forwards cpg, str and max unchanged and returns the control's int result. The wrapper
		/// checks no relation between str and max.
		/// </summary>
		virtual public int GetSaveData(long cpg, string str, int max)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetSaveData" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.GetSaveData( cpg , str , max );
			return returnObj;
		}

		/// <summary>
		/// Forwards a string and an int length and returns the control's long result. The wrapper
		/// does not compare length with str.Length.
		/// </summary>
		virtual public long CreateOnLoad(string str, int length)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CreateOnLoad" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			long returnObj = ocx.CreateOnLoad( str , length );
			return returnObj;
		}

		/// <summary>
		/// Unlike SaveCpgFileToTiff, this takes a cpg value rather than a source file name, and
		/// adds a fileType int. Both ints are forwarded unchecked.
		/// </summary>
		virtual public bool SaveCpgToTiff(long cpg, string file, int faxDpi, int fileType)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SaveCpgToTiff" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.SaveCpgToTiff( cpg , file , faxDpi , fileType );
			return returnObj;
		}

		/// <summary>
		/// Takes no cpg argument, so the flag is passed to the control itself and is not tied to
		/// any particular cpg value.
		/// </summary>
		virtual public void SetColorFlag(bool color)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetColorFlag" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.SetColorFlag( color );
		}

		/// <summary>
		/// Reads back the control-level flag that SetColorFlag sets. The wrapper keeps no copy, so
		/// the answer always comes from the control.
		/// </summary>
		virtual public bool GetColorFlag()
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetColorFlag" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.GetColorFlag();
			return returnObj;
		}

		virtual public bool GetFilled(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetFilled" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.GetFilled( cpg );
			return returnObj;
		}

		virtual public void SetFilled(long cpg, bool filled)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetFilled" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.SetFilled( cpg , filled );
		}

		/// <summary>
		/// The bmp value is forwarded as a plain long. The wrapper neither takes nor releases
		/// whatever it refers to, so lifetime handling stays with the caller and the control.
		/// </summary>
		virtual public bool UISetImage(long cpg, long bmp)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetImage" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UISetImage( cpg , bmp );
			return returnObj;
		}

		/// <summary>
		/// hBitmap is forwarded as a plain long and not released here. The caller remains
		/// responsible for the value after the call.
		/// </summary>
		virtual public void ObjSetStampBMP(long cpg, long hBitmap)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetStampBMP" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSetStampBMP( cpg , hBitmap );
		}

		/// <summary>
		/// Same as ObjSetStampBMP but with an hDIB value. It too is forwarded untouched and not
		/// freed by the wrapper.
		/// </summary>
		virtual public void ObjSetStampDIB(long cpg, long hDIB)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetStampDIB" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSetStampDIB( cpg , hDIB );
		}

		/// <summary>
		/// Both this and SetCurrObj take a cpg value and an int iD and return nothing. The wrapper
		/// adds no checks that would tell the two apart.
		/// </summary>
		virtual public void SetCurrObjId(long cpg, int iD)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetCurrObjId" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.SetCurrObjId( cpg , iD );
		}

		/// <summary>
		/// Returns the control's int for the given cpg value unchanged.
		/// </summary>
		virtual public int GetCurrObjId(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetCurrObjId" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.GetCurrObjId( cpg );
			return returnObj;
		}

		virtual public void SetCurrObj(long cpg, int iD)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetCurrObj" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.SetCurrObj( cpg , iD );
		}

		/// <summary>
		/// Also reached through the delegate registered in the constructor. It throws
		/// InvalidActiveXStateException if invoked before the control is attached.
		/// </summary>
		virtual public void AboutBox()
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "AboutBox" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.AboutBox();
		}

		virtual public void UIFlipVertical(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIFlipVertical" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UIFlipVertical( cpg );
		}

		/// <summary>
		/// Coordinates are short, so callers holding int positions must cast. In C#'s default
		/// unchecked context, (short)40000 becomes -25536, so values outside -32768..32767 wrap
		/// instead of failing.
		/// </summary>
		virtual public bool UIOnLButtonDown(long cpg, short x, short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIOnLButtonDown" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UIOnLButtonDown( cpg , x , y );
			return returnObj;
		}

		/// <summary>
		/// Same short coordinate range as UIOnLButtonDown. The bool result from the control is
		/// returned unchanged.
		/// </summary>
		virtual public bool UIOnLButtonUp(long cpg, short x, short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIOnLButtonUp" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UIOnLButtonUp( cpg , x , y );
			return returnObj;
		}

		/// <summary>
		/// Same forwarding and short coordinates as the other button handlers.
		/// </summary>
		virtual public bool UIOnLButtonDblClk(long cpg, short x, short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIOnLButtonDblClk" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UIOnLButtonDblClk( cpg , x , y );
			return returnObj;
		}

		/// <summary>
		/// Same forwarding and short coordinates as the button handlers. It is called once per
		/// forwarded move, with no throttling in the wrapper.
		/// </summary>
		virtual public bool UIOnMouseMove(long cpg, short x, short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIOnMouseMove" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UIOnMouseMove( cpg , x , y );
			return returnObj;
		}

		virtual public bool UIOnKeyDown(long cpg, short @char)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIOnKeyDown" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UIOnKeyDown( cpg , @char );
			return returnObj;
		}

		/// <summary>
		/// Takes the same short character argument as UIOnKeyDown, with the same sign wrap for
		/// values above 32767.
		/// </summary>
		virtual public bool UIOnChar(long cpg, short @char)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIOnChar" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UIOnChar( cpg , @char );
			return returnObj;
		}

		/// <summary>
		/// newColor is an int forwarded as is. The wrapper applies no colour conversion, so callers
		/// must pass whatever encoding the control expects.
		/// </summary>
		virtual public bool UISetColor(long cpg, int newColor)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetColor" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UISetColor( cpg , newColor );
			return returnObj;
		}

		virtual public bool UISetLineType(long cpg, int newType)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetLineType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UISetLineType( cpg , newType );
			return returnObj;
		}

		virtual public bool UISetLineWidth(long cpg, int newWidth)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetLineWidth" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UISetLineWidth( cpg , newWidth );
			return returnObj;
		}

		/// <summary>
		/// Forwards the changed flag. UIIsChanged reads the control's state back, with nothing
		/// cached in between.
		/// </summary>
		virtual public void UISetChange(long cpg, bool changed)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetChange" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UISetChange( cpg , changed );
		}

		/// <summary>
		/// Forwards the enable flag for this cpg value without recording it.
		/// </summary>
		virtual public void UISetRecalc(long cpg, bool enable)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetRecalc" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UISetRecalc( cpg , enable );
		}

		virtual public void UIEnableDrawFrames(long cpg, bool enable)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIEnableDrawFrames" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UIEnableDrawFrames( cpg , enable );
		}

		/// <summary>
		/// System.Int32 is the same type as int. The result is returned unchanged, as in the
		/// int-returning methods.
		/// </summary>
		virtual public System.Int32 UIGetLineWidth(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIGetLineWidth" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			System.Int32 returnObj = ocx.UIGetLineWidth( cpg );
			return returnObj;
		}

		virtual public System.Int32 UIGetLineType(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIGetLineType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			System.Int32 returnObj = ocx.UIGetLineType( cpg );
			return returnObj;
		}

		virtual public System.Int32 UIGetColor(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIGetColor" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			System.Int32 returnObj = ocx.UIGetColor( cpg );
			return returnObj;
		}

		virtual public System.Int32 UIGetType(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIGetType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			System.Int32 returnObj = ocx.UIGetType( cpg );
			return returnObj;
		}

		/// <summary>
		/// Returns the control's bool for the given cpg value. Nothing here relates it to
		/// UIIsChanged.
		/// </summary>
		virtual public bool UIGetSaved(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIGetSaved" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UIGetSaved( cpg );
			return returnObj;
		}

		virtual public bool UIIsChanged(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIIsChanged" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UIIsChanged( cpg );
			return returnObj;
		}

		virtual public void UISetId(long cpg, int iD)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetId" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UISetId( cpg , iD );
		}

		virtual public int UIGetId(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIGetId" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.UIGetId( cpg );
			return returnObj;
		}

		virtual public void UISetCpType(long cpg, int cpType)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetCpType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UISetCpType( cpg , cpType );
		}

		virtual public int UIGetCpType(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIGetCpType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.UIGetCpType( cpg );
			return returnObj;
		}

		/// <summary>
		/// The title string is forwarded without trimming or length checks. UIGetTitle reads it
		/// back from the control.
		/// </summary>
		virtual public void UISetTitle(long cpg, string str)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetTitle" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UISetTitle( cpg , str );
		}

		virtual public string UIGetTitle(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIGetTitle" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			string returnObj = ocx.UIGetTitle( cpg );
			return returnObj;
		}

		virtual public void UISetFlag(long cpg, int flag)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetFlag" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UISetFlag( cpg , flag );
		}

		virtual public void UISetGridValue(long cpg, int newGrid)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetGridValue" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UISetGridValue( cpg , newGrid );
		}

		virtual public void UISortEdit(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISortEdit" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UISortEdit( cpg );
		}

		/// <summary>
		/// x and y are passed by reference, so they must be assigned before the call under C#'s ref
		/// rules. Any values the control writes into them come back to the caller alongside the
		/// bool result.
		/// </summary>
		virtual public bool UIFirstEdit(long cpg, ref short x, ref short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIFirstEdit" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UIFirstEdit( cpg , ref x , ref y );
			return returnObj;
		}

		/// <summary>
		/// Same by-reference x and y as UIFirstEdit. The wrapper keeps no iteration state between
		/// the two, so any sequence lives in the control.
		/// </summary>
		virtual public bool UINextEdit(long cpg, ref short x, ref short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UINextEdit" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.UINextEdit( cpg , ref x , ref y );
			return returnObj;
		}

		/// <summary>
		/// Takes no arguments and asks the control directly. It throws like every other member if
		/// the control is not attached.
		/// </summary>
		virtual public bool IsDLLRun()
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "IsDLLRun" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.IsDLLRun();
			return returnObj;
		}

		/// <summary>
		/// newType is an int forwarded unchecked. The control's bool result is returned as is.
		/// </summary>
		virtual public bool SetTextAlign(long cpg, int newType)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SetTextAlign" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			bool returnObj = ocx.SetTextAlign( cpg , newType );
			return returnObj;
		}

		virtual public void ObjSelectLast(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSelectLast" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSelectLast( cpg );
		}

		/// <summary>
		/// Position values are short and forwarded unchanged, with the same wrap on cast from
		/// larger integers as the mouse handlers.
		/// </summary>
		virtual public void ObjSetPos(long cpg, short x, short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetPos" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSetPos( cpg , x , y );
		}

		/// <summary>
		/// Width and height are short, so a cast from an int above 32767 wraps to a negative size.
		/// </summary>
		virtual public void ObjSetSize(long cpg, short width, short height)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetSize" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSetSize( cpg , width , height );
		}

		virtual public void ObjSetColor(long cpg, int color)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetColor" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSetColor( cpg , color );
		}

		/// <summary>
		/// Takes a short width, while ObjGetLineWidth returns an int. The two sides of the pair use
		/// different types in this wrapper.
		/// </summary>
		virtual public void ObjSetLineWidth(long cpg, short width)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetLineWidth" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSetLineWidth( cpg , width );
		}

		virtual public void ObjSetLineType(long cpg, int type)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetLineType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSetLineType( cpg , type );
		}

		virtual public void ObjSetStampFile(long cpg, string fileName)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetStampFile" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSetStampFile( cpg , fileName );
		}

		/// <summary>
		/// Returns nothing directly. The position comes back only through the two ref arguments,
		/// which must be initialised variables before the call.
		/// </summary>
		virtual public void ObjGetPos(long cpg, ref short x, ref short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjGetPos" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjGetPos( cpg , ref x , ref y );
		}

		virtual public void ObjGetSize(long cpg, ref short x, ref short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjGetSize" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjGetSize( cpg , ref x , ref y );
		}

		/// <summary>
		/// All four edges are passed by reference and come back through those arguments, since the
		/// method itself returns nothing.
		/// </summary>
		virtual public void ObjGetRect(long cpg, ref short left, ref short top, ref short right, ref short bottom)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjGetRect" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjGetRect( cpg , ref left , ref top , ref right , ref bottom );
		}

		virtual public int ObjGetColor(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjGetColor" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.ObjGetColor( cpg );
			return returnObj;
		}

		virtual public int ObjGetLineWidth(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjGetLineWidth" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.ObjGetLineWidth( cpg );
			return returnObj;
		}

		virtual public int ObjGetLineType(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjGetLineType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.ObjGetLineType( cpg );
			return returnObj;
		}

		virtual public int ObjGetObjType(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjGetObjType" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.ObjGetObjType( cpg );
			return returnObj;
		}

		/// <summary>
		/// Returns the string from the control as is, including a null if that is what the interop
		/// call yields.
		/// </summary>
		virtual public string ObjGetText(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjGetText" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			string returnObj = ocx.ObjGetText( cpg );
			return returnObj;
		}

		/// <summary>
		/// Takes a single character as a short, with the same sign wrap for values above 32767 as
		/// UIOnChar.
		/// </summary>
		virtual public void ObjAddChar(long cpg, short @char)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjAddChar" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjAddChar( cpg , @char );
		}

		virtual public void ObjSetEditMode(long cpg, int mode)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSetEditMode" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjSetEditMode( cpg , mode );
		}

		/// <summary>
		/// Forwards a short point and returns the control's int result unchanged.
		/// </summary>
		virtual public int ObjPtInObj(long cpg, short x, short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjPtInObj" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.ObjPtInObj( cpg , x , y );
			return returnObj;
		}

		/// <summary>
		/// The page int is forwarded unchecked, so any range checking happens in the control.
		/// </summary>
		virtual public void SelectPage(long cpg, int page)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "SelectPage" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.SelectPage( cpg , page );
		}

		virtual public int GetSaveCount(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetSaveCount" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.GetSaveCount( cpg );
			return returnObj;
		}

		/// <summary>
		/// Each rotate and flip method from here on takes only a cpg value and returns nothing, so
		/// success is not reported back.
		/// </summary>
		virtual public void RotateObj90(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RotateObj90" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.RotateObj90( cpg );
		}

		virtual public void RotateObj180(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RotateObj180" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.RotateObj180( cpg );
		}

		virtual public void RotateObj270(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "RotateObj270" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.RotateObj270( cpg );
		}

		virtual public void FlipHorizontalObj(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "FlipHorizontalObj" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.FlipHorizontalObj( cpg );
		}

		/// <summary>
		/// Takes no arguments and returns the control's string unchanged.
		/// </summary>
		virtual public string GetVersion()
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "GetVersion" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			string returnObj = ocx.GetVersion();
			return returnObj;
		}

		/// <summary>
		/// Unlike the position and size methods, width and height here are int, so no short
		/// narrowing applies.
		/// </summary>
		virtual public void UISetExtent(long cpg, int width, int height)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UISetExtent" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UISetExtent( cpg , width , height );
		}

		/// <summary>
		/// The wrapper does nothing but forward the call; it does not hook into the Windows Forms
		/// paint cycle itself.
		/// </summary>
		virtual public void UIOnPaint(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIOnPaint" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UIOnPaint( cpg );
		}

		/// <summary>
		/// Same four by-reference edges as ObjGetRect, filled in by the control for the given cpg
		/// value.
		/// </summary>
		virtual public void UIGetUpdateRect(long cpg, ref short left, ref short top, ref short right, ref short bottom)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIGetUpdateRect" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UIGetUpdateRect( cpg , ref left , ref top , ref right , ref bottom );
		}
		/// <summary>
		/// Same argument shape as RotateObj90, but a separate call on the control. The wrapper
		/// gives no hint how the UI and Obj versions differ.
		/// </summary>
		virtual public void UIRotate90(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIRotate90" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UIRotate90( cpg );
		}

		virtual public void UIRotate180(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIRotate180" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UIRotate180( cpg );
		}

		virtual public void UIRotate270(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIRotate270" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UIRotate270( cpg );
		}

		virtual public void UIFlipHorizontal(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "UIFlipHorizontal" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.UIFlipHorizontal( cpg );
		}

		/// <summary>
		/// Takes a file name rather than a cpg value and forwards it without checking that the file
		/// exists.
		/// </summary>
		virtual public void StartEditor(string fileName)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "StartEditor" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.StartEditor( fileName );
		}

		/// <summary>
		/// Same shape as StartEditor: a file name is forwarded and nothing is returned.
		/// </summary>
		virtual public void StartFiller(string fileName)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "StartFiller" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.StartFiller( fileName );
		}

		/// <summary>
		/// Returns the control's long result. It has the same long type that DestroyCpgHandle and
		/// most other methods take as cpg.
		/// </summary>
		virtual public long CreateCpgHandle()
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CreateCpgHandle" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			long returnObj = ocx.CreateCpgHandle();
			return returnObj;
		}

		/// <summary>
		/// Forwards the cpg value. The wrapper keeps no list of values, so it cannot detect a
		/// repeated or unknown one.
		/// </summary>
		virtual public void DestroyCpgHandle(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "DestroyCpgHandle" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.DestroyCpgHandle( cpg );
		}

		/// <summary>
		/// The type argument is a short, and the control's int result is returned unchanged.
		/// </summary>
		virtual public int CreateCpgObj(long cpg, short type)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "CreateCpgObj" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.CreateCpgObj( cpg , type );
			return returnObj;
		}

		virtual public int DeleteCpgObj(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "DeleteCpgObj" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.DeleteCpgObj( cpg );
			return returnObj;
		}

		/// <summary>
		/// Forwards the draw request for the given cpg value. Unlike UIOnPaint and ObjDraw, it
		/// takes no further arguments here.
		/// </summary>
		virtual public void DrawAll(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "DrawAll" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.DrawAll( cpg );
		}

		virtual public void ObjDraw(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjDraw" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjDraw( cpg );
		}

		virtual public void ObjDrawFrame(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjDrawFrame" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjDrawFrame( cpg );
		}

		/// <summary>
		/// Forwards a short point and returns the control's int result, matching the shape of
		/// ObjPtInObj.
		/// </summary>
		virtual public int ObjSelect(long cpg, short x, short y)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSelect" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.ObjSelect( cpg , x , y );
			return returnObj;
		}

		virtual public int ObjSelectNext(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjSelectNext" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			int returnObj = ocx.ObjSelectNext( cpg );
			return returnObj;
		}

		/// <summary>
		/// Forwards the cpg value only; no selection state is cleared or kept in the wrapper.
		/// </summary>
		virtual public void ObjDeselect(long cpg)
		{
			if ( ocx == null )
			{
				throw new System.Windows.Forms.AxHost.InvalidActiveXStateException( "ObjDeselect" , System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke );
			}
			ocx.ObjDeselect( cpg );
		}

		/// <summary>
		/// AxHost calls this to hook up events once the control exists. Any exception is discarded,
		/// so a failed connection leaves the control usable but silent, with cookie left null.
		/// </summary>
		protected override void CreateSink()
		{
			try
			{
				// The sink must exist before the cookie is made, because the cookie constructor
				// registers this object with the control.
				eventMulticaster = new AxBiCpEventMulticaster( this );
				// typeof(_DBiCpEvents) chooses which of the control's connection points to join.
				// The returned cookie is what DetachSink later uses to disconnect.
				cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie( ocx , eventMulticaster , typeof(BICPLib._DBiCpEvents) );
			}
			catch ( System.Exception )
			{
			}
		}

		/// <summary>
		/// AxHost calls this during teardown. Any exception is discarded so teardown continues,
		/// including the case where CreateSink never stored a cookie.
		/// </summary>
		protected override void DetachSink()
		{
			try
			{
				// Disconnecting stops the control from calling into the multicaster after the
				// wrapper is released.
				cookie.Disconnect();
			}
			catch ( System.Exception )
			{
			}
		}

		/// <summary>
		/// AxHost calls this after creating the underlying control, and CreateSink relies on ocx
		/// having been set here. If the cast throws, the exception is discarded and ocx stays null,
		/// so every public member reports InvalidActiveXStateException.
		/// </summary>
		protected override void AttachInterfaces()
		{
			try
			{
				// GetOcx returns the hosted control's object, and the cast picks out the _DBiCp
				// interface that every forwarding member calls through.
				ocx = (BICPLib._DBiCp)GetOcx(); 
			}
			catch( Exception )
			{
			}
		}

	}
}
