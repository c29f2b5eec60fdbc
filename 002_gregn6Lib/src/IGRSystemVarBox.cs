/*
 * Declares the managed view of a COM dual interface so that .NET code can call a report control
 * object that lives outside the runtime, either through its vtable or by dispatch ID. The runtime
 * builds its proxy from the Guid and from the order in which members are declared, and the DispId
 * attributes serve late-bound callers. Members that also belong to the text-box interface are
 * declared again here because a ComImport interface's vtable covers only the members it declares
 * itself. This list must therefore repeat those slots in their exact order. Strings cross the
 * boundary as BSTRs, and colours cross as 32-bit OLE_COLOR values held in uint.
 */
namespace gregn6Lib
{
	using System;
	using System.Runtime.InteropServices;

	/// <summary>
	/// ComImport means there is no managed implementation: instances come from COM objects cast to
	/// this type. The Guid must match an interface ID the object accepts in QueryInterface, or the
	/// cast throws InvalidCastException.
	/// </summary>
	[ComImport]
	[Guid("28845384-ED9F-4d2e-986E-D52AC37A108F")]
	[TypeLibType((short)(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable))]
	public interface IGRSystemVarBox : IGRTextBox
	{
		/// <summary>
		/// Tag and the three members after it carry DispIds from 1000 up, while the members below
		/// start at 1. Declaration order, not these numbers, fixes each vtable slot, so moving a
		/// member breaks early-bound calls even when its DispId stays the same.
		/// </summary>
		[DispId((1002))]
		string Tag
		{
			// Getter and setter repeat the property's DispId so that late-bound get and put calls
			// resolve to one member, and the BStr marshalling converts between System.String and a
			// COM BSTR in both directions.
			[DispId((1002))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId((1002))]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// The argument is passed as an IDispatch pointer rather than IUnknown or a typed
		/// interface, so the object given must support dispatch.
		/// </summary>
		[DispId((1003))]
		void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);

		/// <summary>
		/// FHidden keeps this member and the other hidden ones out of type-library browsers, but
		/// they stay callable through the vtable and by DispId.
		/// </summary>
		[DispId((1000))]
		[TypeLibFunc((short)(TypeLibFuncFlags.FHidden))]
		void _ObjSave();

		[DispId((1001))]
		[TypeLibFunc((short)(TypeLibFuncFlags.FHidden))]
		void _ObjLoad();

		/// <summary>
		/// ControlType has only a getter, so it can't be changed through this interface.
		/// ComAliasName records the type-library name of the enum and does not change how the value
		/// is marshalled.
		/// </summary>
		[DispId((1))]
		[ComAliasName("gregn6Lib.GRControlType")]
		gregn6Lib.GRControlType ControlType
		{
			[DispId((1))]
			[return: ComAliasName("gregn6Lib.GRControlType")]
			get;
		}

		/// <summary>
		/// Font is get-only and comes back as an interface pointer, so the font object can be
		/// reached here but not replaced.
		/// </summary>
		[DispId((2))]
		gregn6Lib.IGRFont Font
		{
			[DispId((2))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Parent is typed as object and marshalled as IUnknown, so the caller gets an untyped
		/// runtime-callable wrapper. Casting it to a specific interface runs QueryInterface and
		/// throws InvalidCastException if that interface isn't supported.
		/// </summary>
		[DispId((3))]
		object Parent
		{
			[DispId((3))]
			[return: MarshalAs(UnmanagedType.IUnknown)]
			get;
		}

		[DispId((4))]
		string Name
		{
			[DispId((4))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId((4))]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// OLE_COLOR is a 32-bit unsigned value, and declaring it as uint keeps the high bits from
		/// being read as a negative number.
		/// </summary>
		[DispId((5))]
		[ComAliasName("stdole.OLE_COLOR")]
		uint BackColor
		{
			[DispId((5))]
			[return: ComAliasName("stdole.OLE_COLOR")]
			get;
			[DispId((5))]
			[param: In]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		[DispId((6))]
		[ComAliasName("gregn6Lib.GRBackStyle")]
		gregn6Lib.GRBackStyle BackStyle
		{
			[DispId((6))]
			[return: ComAliasName("gregn6Lib.GRBackStyle")]
			get;
			[DispId((6))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRBackStyle")]
			set;
		}

		[DispId((7))]
		[ComAliasName("stdole.OLE_COLOR")]
		uint ForeColor
		{
			[DispId((7))]
			[return: ComAliasName("stdole.OLE_COLOR")]
			get;
			[DispId((7))]
			[param: In]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		[DispId((8))]
		gregn6Lib.IGRBorder Border
		{
			[DispId((8))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Left, Top, Width and Height are doubles, while the padding properties below are ints, so
		/// moving values between the two groups needs explicit conversions.
		/// </summary>
		[DispId((15))]
		double Left
		{
			[DispId((15))]
			get;
			[DispId((15))]
			[param: In]
			set;
		}

		[DispId((16))]
		double Top
		{
			[DispId((16))]
			get;
			[DispId((16))]
			[param: In]
			set;
		}

		[DispId((17))]
		double Width
		{
			[DispId((17))]
			get;
			[DispId((17))]
			[param: In]
			set;
		}

		[DispId((18))]
		double Height
		{
			[DispId((18))]
			get;
			[DispId((18))]
			[param: In]
			set;
		}

		[DispId((20))]
		int PaddingLeft
		{
			[DispId((20))]
			get;
			[DispId((20))]
			[param: In]
			set;
		}

		[DispId((21))]
		int PaddingRight
		{
			[DispId((21))]
			get;
			[DispId((21))]
			[param: In]
			set;
		}

		[DispId((22))]
		int PaddingTop
		{
			[DispId((22))]
			get;
			[DispId((22))]
			[param: In]
			set;
		}

		[DispId((23))]
		int PaddingBottom
		{
			[DispId((23))]
			get;
			[DispId((23))]
			[param: In]
			set;
		}

		[DispId((25))]
		[ComAliasName("gregn6Lib.GRAnchorStyles")]
		gregn6Lib.GRAnchorStyles Anchor
		{
			[DispId((25))]
			[return: ComAliasName("gregn6Lib.GRAnchorStyles")]
			get;
			[DispId((25))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRAnchorStyles")]
			set;
		}

		[DispId((26))]
		[ComAliasName("gregn6Lib.GRDockStyle")]
		gregn6Lib.GRDockStyle Dock
		{
			[DispId((26))]
			[return: ComAliasName("gregn6Lib.GRDockStyle")]
			get;
			[DispId((26))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRDockStyle")]
			set;
		}

		[DispId((27))]
		[ComAliasName("gregn6Lib.GRCenterStyle")]
		gregn6Lib.GRCenterStyle Center
		{
			[DispId((27))]
			[return: ComAliasName("gregn6Lib.GRCenterStyle")]
			get;
			[DispId((27))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRCenterStyle")]
			set;
		}

		[DispId((28))]
		string AlignColumn
		{
			[DispId((28))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId((28))]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId((29))]
		string AlignColumnEx
		{
			[DispId((29))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId((29))]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId((30))]
		[ComAliasName("gregn6Lib.GRAlignColumnStyle")]
		gregn6Lib.GRAlignColumnStyle AlignColumnSide
		{
			[DispId((30))]
			[return: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
			get;
			[DispId((30))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
			set;
		}

		[DispId((31))]
		bool Locked
		{
			[DispId((31))]
			get;
			[DispId((31))]
			[param: In]
			set;
		}

		[DispId((32))]
		[ComAliasName("gregn6Lib.GRShiftMode")]
		gregn6Lib.GRShiftMode ShiftMode
		{
			[DispId((32))]
			[return: ComAliasName("gregn6Lib.GRShiftMode")]
			get;
			[DispId((32))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRShiftMode")]
			set;
		}

		[DispId((35))]
		[ComAliasName("gregn6Lib.GRPrintType")]
		gregn6Lib.GRPrintType PrintType
		{
			[DispId((35))]
			[return: ComAliasName("gregn6Lib.GRPrintType")]
			get;
			[DispId((35))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRPrintType")]
			set;
		}

		[DispId((36))]
		bool Visible
		{
			[DispId((36))]
			get;
			[DispId((36))]
			[param: In]
			set;
		}

		[DispId((37))]
		[ComAliasName("gregn6Lib.GRDisplayCursor")]
		gregn6Lib.GRDisplayCursor Cursor
		{
			[DispId((37))]
			[return: ComAliasName("gregn6Lib.GRDisplayCursor")]
			get;
			[DispId((37))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRDisplayCursor")]
			set;
		}

		[DispId((38))]
		bool CustomDraw
		{
			[DispId((38))]
			get;
			[DispId((38))]
			[param: In]
			set;
		}

		[DispId((40))]
		string HyperlinkText
		{
			[DispId((40))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId((40))]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId((45))]
		string CustomDrawScript
		{
			[DispId((45))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId((45))]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// AsTextBox through AsFreeGrid each return an interface pointer typed as a different
		/// control interface, and AsSystemVarBox returns this interface's own type.
		/// </summary>
		[DispId((50))]
		gregn6Lib.IGRTextBox AsTextBox
		{
			[DispId((50))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((51))]
		gregn6Lib.IGRChart AsChart
		{
			[DispId((51))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((52))]
		gregn6Lib.IGRStaticBox AsStaticBox
		{
			[DispId((52))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((53))]
		gregn6Lib.IGRShapeBox AsShapeBox
		{
			[DispId((53))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((54))]
		gregn6Lib.IGRSystemVarBox AsSystemVarBox
		{
			[DispId((54))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((55))]
		gregn6Lib.IGRFieldBox AsFieldBox
		{
			[DispId((55))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((56))]
		gregn6Lib.IGRSummaryBox AsSummaryBox
		{
			[DispId((56))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((57))]
		gregn6Lib.IGRPictureBox AsPictureBox
		{
			[DispId((57))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((58))]
		gregn6Lib.IGRRichTextBox AsRichTextBox
		{
			[DispId((58))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((59))]
		gregn6Lib.IGRMemoBox AsMemoBox
		{
			[DispId((59))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((60))]
		gregn6Lib.IGRSubReport AsSubReport
		{
			[DispId((60))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((61))]
		gregn6Lib.IGRLine AsLine
		{
			[DispId((61))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((62))]
		gregn6Lib.IGRBarcode AsBarcode
		{
			[DispId((62))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((63))]
		gregn6Lib.IGRFreeGrid AsFreeGrid
		{
			[DispId((63))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// The four doubles are passed by value in the order Left, Top, Right, Bottom. Because all
		/// four share one type, swapping them at a call site still compiles.
		/// </summary>
		[DispId((70))]
		void SetBounds([In] double Left, [In] double Top, [In] double Right, [In] double Bottom);

		[DispId((71))]
		void BringToFront();

		[DispId((72))]
		void SendToBack();

		/// <summary>
		/// The path goes over as a BSTR. Since the method returns void without PreserveSig, a
		/// failing HRESULT from the object surfaces as a thrown exception rather than as a return
		/// value.
		/// </summary>
		[DispId((73))]
		void LoadCursorFile([In, MarshalAs(UnmanagedType.BStr)] string PathFile);

		[DispId((74))]
		void DrawDefault();

		[DispId((80))]
		[ComAliasName("stdole.OLE_COLOR")]
		uint _RealViewBackColor
		{
			[DispId((80))]
			[TypeLibFunc((short)(TypeLibFuncFlags.FHidden))]
			[return: ComAliasName("stdole.OLE_COLOR")]
			get;
		}

		/// <summary>
		/// These handle properties are read-only ints, so the caller receives a raw numeric handle
		/// with no managed wrapper tracking its lifetime.
		/// </summary>
		[DispId((81))]
		[ComAliasName("stdole.OLE_HANDLE")]
		int _CursorHandle
		{
			[DispId((81))]
			[TypeLibFunc((short)(TypeLibFuncFlags.FHidden))]
			[return: ComAliasName("stdole.OLE_HANDLE")]
			get;
		}

		[DispId((82))]
		[ComAliasName("stdole.OLE_HANDLE")]
		int _ControlHandle
		{
			[DispId((82))]
			[TypeLibFunc((short)(TypeLibFuncFlags.FHidden))]
			[return: ComAliasName("stdole.OLE_HANDLE")]
			get;
		}

		/// <summary>
		/// Declared with no return value, so through this interface the call yields only success or
		/// a thrown exception.
		/// </summary>
		[DispId((83))]
		void _HasCustomDrawScript();

		/// <summary>
		/// Both arguments are raw 32-bit handle values passed in only, and the marshaller neither
		/// converts nor checks them.
		/// </summary>
		[DispId((84))]
		void _Draw([In, ComAliasName("stdole.OLE_HANDLE")] int pDrawDevice, [In, ComAliasName("stdole.OLE_HANDLE")] int pDrawRect);

		[DispId((90))]
		double BorderWidth
		{
			[DispId((90))]
			get;
			[DispId((90))]
			[param: In]
			set;
		}

		[DispId((91))]
		[ComAliasName("stdole.OLE_COLOR")]
		uint BorderColor
		{
			[DispId((91))]
			[return: ComAliasName("stdole.OLE_COLOR")]
			get;
			[DispId((91))]
			[param: In]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}

		[DispId((92))]
		[ComAliasName("gregn6Lib.GRBorderStyles")]
		gregn6Lib.GRBorderStyles BorderStyles
		{
			[DispId((92))]
			[return: ComAliasName("gregn6Lib.GRBorderStyles")]
			get;
			[DispId((92))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRBorderStyles")]
			set;
		}

		/// <summary>
		/// TextFormat is get-only, so the format object is reached through this property but can't
		/// be replaced through it.
		/// </summary>
		[DispId((100))]
		gregn6Lib.IGRTextFormat TextFormat
		{
			[DispId((100))]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId((103))]
		bool CanGrow
		{
			[DispId((103))]
			get;
			[DispId((103))]
			[param: In]
			set;
		}

		[DispId((104))]
		bool CanShrink
		{
			[DispId((104))]
			get;
			[DispId((104))]
			[param: In]
			set;
		}

		[DispId((105))]
		bool ShrinkFontToFit
		{
			[DispId((105))]
			get;
			[DispId((105))]
			[param: In]
			set;
		}

		[DispId((106))]
		bool SpanToNewPage
		{
			[DispId((106))]
			get;
			[DispId((106))]
			[param: In]
			set;
		}

		[DispId((140))]
		bool ShowMoneyLabel
		{
			[DispId((140))]
			get;
			[DispId((140))]
			[param: In]
			set;
		}

		[DispId((141))]
		bool ShowMoneyLine
		{
			[DispId((141))]
			get;
			[DispId((141))]
			[param: In]
			set;
		}

		[DispId((145))]
		string DisplayText
		{
			[DispId((145))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId((145))]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId((150))]
		string GetDisplayTextScript
		{
			[DispId((150))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId((150))]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// WordWrap, EndEllipsis and TextAlign carry DispIds 130 to 132 yet come after DispId 150.
		/// They must stay in this place because declaration order, not DispId, sets their vtable
		/// slots.
		/// </summary>
		[DispId((130))]
		bool WordWrap
		{
			[DispId((130))]
			get;
			[DispId((130))]
			[param: In]
			set;
		}

		[DispId((131))]
		bool EndEllipsis
		{
			[DispId((131))]
			get;
			[DispId((131))]
			[param: In]
			set;
		}

		[DispId((132))]
		[ComAliasName("gregn6Lib.GRTextAlign")]
		gregn6Lib.GRTextAlign TextAlign
		{
			[DispId((132))]
			[return: ComAliasName("gregn6Lib.GRTextAlign")]
			get;
			[DispId((132))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRTextAlign")]
			set;
		}

		[DispId((160))]
		string _ExportXlsFormat
		{
			[DispId((160))]
			[TypeLibFunc((short)(TypeLibFuncFlags.FHidden))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}

		/// <summary>
		/// Three values come back in one call through out parameters: a double, a BSTR converted to
		/// a string, and a GRFieldType enum. The marshaller frees the native BSTR after it builds
		/// the managed string.
		/// </summary>
		[DispId((161))]
		[TypeLibFunc((short)(TypeLibFuncFlags.FHidden))]
		void _FetchExportData(out double pValue, [Out, MarshalAs(UnmanagedType.BStr)] out string pFormatText, [Out, ComAliasName("gregn6Lib.GRFieldType")] out GRFieldType pDataType);

		/// <summary>
		/// Like the other script check, this member returns void here, so a caller learns only
		/// whether the call succeeded or threw.
		/// </summary>
		[DispId((162))]
		void _HasGetDisplayTextScript();

		/// <summary>
		/// SystemVar, GroupIndex and Format are the last members, with DispIds from 200 up, and
		/// they follow all the repeated members. New members added to the COM side would have to be
		/// appended after them to keep the existing slots in place.
		/// </summary>
		[DispId((200))]
		[ComAliasName("gregn6Lib.GRSystemVarType")]
		gregn6Lib.GRSystemVarType SystemVar
		{
			[DispId((200))]
			[return: ComAliasName("gregn6Lib.GRSystemVarType")]
			get;
			[DispId((200))]
			[param: In]
			[param: ComAliasName("gregn6Lib.GRSystemVarType")]
			set;
		}

		/// <summary>
		/// GroupIndex is a plain 32-bit int passed by value in both directions, so the marshaller
		/// does no conversion for it.
		/// </summary>
		[DispId((201))]
		int GroupIndex
		{
			[DispId((201))]
			get;
			[DispId((201))]
			[param: In]
			set;
		}

		/// <summary>
		/// Format is a BSTR string property, so the marshaller converts it between System.String
		/// and a COM BSTR in each direction.
		/// </summary>
		[DispId((202))]
		string Format
		{
			[DispId((202))]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId((202))]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
	}
}
