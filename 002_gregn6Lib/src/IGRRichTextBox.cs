/*
 * Describes to the .NET runtime the COM interface of a native rich-text report element, so managed
 * code can call that object through a runtime-callable wrapper. No member has a managed body. Each
 * is marked InternalCall with the Runtime code type, so the runtime forwards every call through
 * the COM object's interface table. On the way it marshals strings as BSTRs, colours as unsigned
 * OLE_COLOR values, flags as VARIANT_BOOLs and other report elements as interface pointers.
 * Declaration order fixes each member's slot in that table, so inserting, removing or reordering
 * members shifts every later slot. The DispId on each member lets late-bound callers reach the
 * same operation by number.
 */
namespace gregn6Lib {
	using System.Runtime.InteropServices;
	using System.Runtime.CompilerServices;

	/// <summary>
	/// The Guid is the interface identifier the runtime asks the native object for when a wrapper
	/// is cast to this type, so it must stay equal to the one the native library exposes. ComImport
	/// tells the runtime the type is defined outside managed code.
	/// </summary>
	[TypeLibType(((short)(4288)))]
	[Guid("C04A6148-7511-41EF-8062-BD89A0A92D40")]
	[ComImport()]
	public interface IGRRichTextBox : IGRControl {
		
		/// <summary>
		/// Tag is declared first although its DispId is 1002, because the slot comes from position
		/// and not from the DispId. The property and both accessors carry the same DispId, and they
		/// must keep agreeing.
		/// </summary>
		[DispId(1002)]
		string Tag {
			// The getter receives a BSTR that the marshaler copies into a managed string and then
			// frees, so the caller owns only the managed copy.
			[DispId(1002)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			// The setter's parameter is In-only: the string is converted to a BSTR for the call
			// and released afterwards, and nothing is copied back.
			[DispId(1002)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// The argument is marshalled as IDispatch, so it must be a COM object or a managed object
		/// able to expose IDispatch; a null reference crosses as a null pointer.
		/// </summary>
		[DispId(1003)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void Assign([In()] [MarshalAs(UnmanagedType.IDispatch)] object Object);
		
		/// <summary>
		/// Takes no arguments and returns nothing. Because PreserveSig is not set, a failing
		/// HRESULT from this or any other member surfaces as a COMException rather than a return
		/// code.
		/// </summary>
		[TypeLibFunc(((short)64))]
		[DispId(1000)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void _ObjSave();
		
		[TypeLibFunc(((short)64))]
		[DispId(1001)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void _ObjLoad();
		
		/// <summary>
		/// Read-only: there is only a getter. The ComAliasName attributes record the type-library
		/// alias for tools; the enum crosses as its underlying integer.
		/// </summary>
		[DispId(1)]
		[ComAliasName("gregn6Lib.GRControlType")]
		GRControlType ControlType {
			[DispId(1)]
			[return: ComAliasName("gregn6Lib.GRControlType")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		/// <summary>
		/// Only a getter is declared, so the font object cannot be replaced through this interface.
		/// The marshaler wraps the returned pointer as an IGRFont.
		/// </summary>
		[DispId(2)]
		IGRFont Font {
			[DispId(2)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		/// <summary>
		/// Returned as a plain IUnknown wrapped in an object. Casting it to a specific interface
		/// makes the runtime query the native object, and the cast throws InvalidCastException if
		/// that interface is not supported.
		/// </summary>
		[DispId(3)]
		object Parent {
			[DispId(3)]
			[return: MarshalAs(UnmanagedType.IUnknown)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(4)]
		string Name {
			[DispId(4)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(4)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// OLE_COLOR crosses as a 32-bit unsigned value with red in the low byte. For example, pure
		/// red is 0x000000FF, not the 0xFFFF0000 ARGB form of System.Drawing.Color;
		/// ColorTranslator.ToOle and FromOle convert between the two.
		/// </summary>
		[DispId(5)]
		[ComAliasName("stdole.OLE_COLOR")]
		uint BackColor {
			[DispId(5)]
			[return: ComAliasName("stdole.OLE_COLOR")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(5)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}
		
		[DispId(6)]
		[ComAliasName("gregn6Lib.GRBackStyle")]
		GRBackStyle BackStyle {
			[DispId(6)]
			[return: ComAliasName("gregn6Lib.GRBackStyle")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(6)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("gregn6Lib.GRBackStyle")]
			set;
		}
		
		[DispId(7)]
		[ComAliasName("stdole.OLE_COLOR")]
		uint ForeColor {
			[DispId(7)]
			[return: ComAliasName("stdole.OLE_COLOR")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(7)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}
		
		/// <summary>
		/// Like Font, the border is exposed only as a read-only interface. BorderWidth, BorderColor
		/// and BorderStyles further down are separately declared properties with their own DispIds.
		/// </summary>
		[DispId(8)]
		IGRBorder Border {
			[DispId(8)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		/// <summary>
		/// Left, Top, Width and Height are doubles, while the padding properties below are ints.
		/// Position and size can therefore take fractional values, but padding cannot.
		/// </summary>
		[DispId(15)]
		double Left {
			[DispId(15)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(15)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(16)]
		double Top {
			[DispId(16)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(16)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(17)]
		double Width {
			[DispId(17)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(17)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(18)]
		double Height {
			[DispId(18)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(18)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		/// <summary>
		/// The padding values are whole numbers, so a fractional value must be rounded by the
		/// caller before it is assigned.
		/// </summary>
		[DispId(20)]
		int PaddingLeft {
			[DispId(20)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(20)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(21)]
		int PaddingRight {
			[DispId(21)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(21)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(22)]
		int PaddingTop {
			[DispId(22)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(22)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(23)]
		int PaddingBottom {
			[DispId(23)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(23)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		/// <summary>
		/// Anchor, Dock and Center each cross as the integer value of their enum. A value outside
		/// the defined members is still passed through unchanged by the marshaler.
		/// </summary>
		[DispId(25)]
		[ComAliasName("gregn6Lib.GRAnchorStyles")]
		GRAnchorStyles Anchor {
			[DispId(25)]
			[return: ComAliasName("gregn6Lib.GRAnchorStyles")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(25)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("gregn6Lib.GRAnchorStyles")]
			set;
		}
		
		[DispId(26)]
		[ComAliasName("gregn6Lib.GRDockStyle")]
		GRDockStyle Dock {
			[DispId(26)]
			[return: ComAliasName("gregn6Lib.GRDockStyle")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(26)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("gregn6Lib.GRDockStyle")]
			set;
		}
		
		[DispId(27)]
		[ComAliasName("gregn6Lib.GRCenterStyle")]
		GRCenterStyle Center {
			[DispId(27)]
			[return: ComAliasName("gregn6Lib.GRCenterStyle")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(27)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("gregn6Lib.GRCenterStyle")]
			set;
		}
		
		/// <summary>
		/// AlignColumn and AlignColumnEx are separate string properties with consecutive DispIds,
		/// each with its own BSTR getter and setter.
		/// </summary>
		[DispId(28)]
		string AlignColumn {
			[DispId(28)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(28)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		
		[DispId(29)]
		string AlignColumnEx {
			[DispId(29)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(29)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		
		[DispId(30)]
		[ComAliasName("gregn6Lib.GRAlignColumnStyle")]
		GRAlignColumnStyle AlignColumnSide {
			[DispId(30)]
			[return: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(30)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
			set;
		}
		
		/// <summary>
		/// A bool without MarshalAs in a COM interface is marshalled as VARIANT_BOOL. True
		/// therefore crosses as -1 and false as 0, and the same applies to Visible, CustomDraw,
		/// CanGrow and CanShrink.
		/// </summary>
		[DispId(31)]
		bool Locked {
			[DispId(31)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(31)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(32)]
		[ComAliasName("gregn6Lib.GRShiftMode")]
		GRShiftMode ShiftMode {
			[DispId(32)]
			[return: ComAliasName("gregn6Lib.GRShiftMode")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(32)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("gregn6Lib.GRShiftMode")]
			set;
		}
		
		[DispId(35)]
		[ComAliasName("gregn6Lib.GRPrintType")]
		GRPrintType PrintType {
			[DispId(35)]
			[return: ComAliasName("gregn6Lib.GRPrintType")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(35)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("gregn6Lib.GRPrintType")]
			set;
		}
		
		[DispId(36)]
		bool Visible {
			[DispId(36)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(36)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		/// <summary>
		/// Cursor takes a GRDisplayCursor enum value, while LoadCursorFile further down takes a
		/// file path. Both are declared independently and neither refers to the other in this
		/// interface.
		/// </summary>
		[DispId(37)]
		[ComAliasName("gregn6Lib.GRDisplayCursor")]
		GRDisplayCursor Cursor {
			[DispId(37)]
			[return: ComAliasName("gregn6Lib.GRDisplayCursor")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(37)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("gregn6Lib.GRDisplayCursor")]
			set;
		}
		
		/// <summary>
		/// CustomDraw is a flag, and CustomDrawScript at DispId 45 is a separate string property.
		/// </summary>
		[DispId(38)]
		bool CustomDraw {
			[DispId(38)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(38)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(40)]
		string HyperlinkText {
			[DispId(40)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(40)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		
		[DispId(45)]
		string CustomDrawScript {
			[DispId(45)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(45)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// AsTextBox through AsFreeGrid share one pattern: consecutive DispIds 50 to 63, a getter
		/// only, and an interface-typed result that the marshaler wraps as the declared interface.
		/// </summary>
		[DispId(50)]
		IGRTextBox AsTextBox {
			[DispId(50)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(51)]
		IGRChart AsChart {
			[DispId(51)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(52)]
		IGRStaticBox AsStaticBox {
			[DispId(52)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(53)]
		IGRShapeBox AsShapeBox {
			[DispId(53)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(54)]
		IGRSystemVarBox AsSystemVarBox {
			[DispId(54)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(55)]
		IGRFieldBox AsFieldBox {
			[DispId(55)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(56)]
		IGRSummaryBox AsSummaryBox {
			[DispId(56)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(57)]
		IGRPictureBox AsPictureBox {
			[DispId(57)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		/// <summary>
		/// This getter's declared type is the interface being defined here, IGRRichTextBox.
		/// </summary>
		[DispId(58)]
		IGRRichTextBox AsRichTextBox {
			[DispId(58)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(59)]
		IGRMemoBox AsMemoBox {
			[DispId(59)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(60)]
		IGRSubReport AsSubReport {
			[DispId(60)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(61)]
		IGRLine AsLine {
			[DispId(61)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(62)]
		IGRBarcode AsBarcode {
			[DispId(62)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(63)]
		IGRFreeGrid AsFreeGrid {
			[DispId(63)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		/// <summary>
		/// Takes four doubles named Left, Top, Right and Bottom. Its last two arguments are
		/// therefore named for edges, unlike the Width and Height properties that are set
		/// individually.
		/// </summary>
		[DispId(70)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void SetBounds([In()] double Left, [In()] double Top, [In()] double Right, [In()] double Bottom);
		
		[DispId(71)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void BringToFront();
		
		[DispId(72)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void SendToBack();
		
		/// <summary>
		/// The path crosses as a BSTR that is freed after the call; the string itself is not
		/// changed on the managed side.
		/// </summary>
		[DispId(73)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void LoadCursorFile([In()] [MarshalAs(UnmanagedType.BStr)] string PathFile);
		
		[DispId(74)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void DrawDefault();
		
		/// <summary>
		/// Read-only and declared with an extra TypeLibFunc attribute, like the other
		/// underscore-prefixed members. The colour arrives in the same OLE_COLOR layout as
		/// BackColor.
		/// </summary>
		[DispId(80)]
		[ComAliasName("stdole.OLE_COLOR")]
		uint _RealViewBackColor {
			[DispId(80)]
			[TypeLibFunc(((short)64))]
			[return: ComAliasName("stdole.OLE_COLOR")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		/// <summary>
		/// OLE_HANDLE is aliased here as a 32-bit int, so the handle arrives as an int value.
		/// _ControlHandle below uses the same form.
		/// </summary>
		[DispId(81)]
		[ComAliasName("stdole.OLE_HANDLE")]
		int _CursorHandle {
			[DispId(81)]
			[TypeLibFunc(((short)64))]
			[return: ComAliasName("stdole.OLE_HANDLE")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		[DispId(82)]
		[ComAliasName("stdole.OLE_HANDLE")]
		int _ControlHandle {
			[DispId(82)]
			[TypeLibFunc(((short)64))]
			[return: ComAliasName("stdole.OLE_HANDLE")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		
		/// <summary>
		/// Declared with no parameters and a void result, so a caller observes only success or a
		/// COMException.
		/// </summary>
		[DispId(83)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void _HasCustomDrawScript();
		
		/// <summary>
		/// Both arguments are OLE_HANDLE values passed as 32-bit ints and marked In, so nothing is
		/// written back to the caller's variables.
		/// </summary>
		[DispId(84)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void _Draw([In()] [ComAliasName("stdole.OLE_HANDLE")] int pDrawDevice, [In()] [ComAliasName("stdole.OLE_HANDLE")] int pDrawRect);
		
		/// <summary>
		/// BorderWidth is a double, while BorderColor uses the OLE_COLOR layout described at
		/// BackColor.
		/// </summary>
		[DispId(90)]
		double BorderWidth {
			[DispId(90)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(90)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(91)]
		[ComAliasName("stdole.OLE_COLOR")]
		uint BorderColor {
			[DispId(91)]
			[return: ComAliasName("stdole.OLE_COLOR")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(91)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("stdole.OLE_COLOR")]
			set;
		}
		
		[DispId(92)]
		[ComAliasName("gregn6Lib.GRBorderStyles")]
		GRBorderStyles BorderStyles {
			[DispId(92)]
			[return: ComAliasName("gregn6Lib.GRBorderStyles")]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(92)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: ComAliasName("gregn6Lib.GRBorderStyles")]
			set;
		}
		
		/// <summary>
		/// CanGrow and CanShrink are independent flags with adjacent DispIds 101 and 102.
		/// </summary>
		[DispId(101)]
		bool CanGrow {
			[DispId(101)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(101)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		[DispId(102)]
		bool CanShrink {
			[DispId(102)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(102)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			set;
		}
		
		/// <summary>
		/// DataField is a string property with a BSTR getter and an In-only BSTR setter, the same
		/// as Tag and Name.
		/// </summary>
		[DispId(103)]
		string DataField {
			[DispId(103)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(103)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// The whole RTF content crosses in one BSTR each way. A BSTR carries its length, so the
		/// full string is passed regardless of its content.
		/// </summary>
		[DispId(104)]
		string RTF {
			[DispId(104)]
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[DispId(104)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}
		
		/// <summary>
		/// LoadFromFile takes only the path as an In BSTR; any failure is reported as a
		/// COMException.
		/// </summary>
		[DispId(110)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void LoadFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string PathFile);
		
		/// <summary>
		/// ref byte passes the address of a single array element, so a caller writes
		/// LoadFromMemory(ref data[0], data.Length). For example, a 1200-byte buffer gives a
		/// BytesCount of 1200. The count must not exceed the bytes available from that element
		/// onward, and an empty array has no element 0 to pass.
		/// </summary>
		[DispId(111)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void LoadFromMemory([In()] ref byte pBuffer, [In()] int BytesCount);
		
		/// <summary>
		/// Declared with no parameters and no result, marked like the other underscore-prefixed
		/// members.
		/// </summary>
		[TypeLibFunc(((short)64))]
		[DispId(150)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void _Prepare();
		
		/// <summary>
		/// The out BSTR is allocated on the native side; the marshaler copies it into the managed
		/// string and frees it. The caller's variable needs no initial value.
		/// </summary>
		[TypeLibFunc(((short)64))]
		[DispId(151)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		void _FetchExportText([MarshalAs(UnmanagedType.BStr)] out string pExportText);
	}
}
