/*
 * Lets .NET code drive a COM dual-interface object with layout, border, drawing and barcode
 * settings, calling a component that runs outside the runtime. Calls go either through the vtable,
 * in the order the members are declared here, or late-bound through IDispatch using each member's
 * DispId. Strings cross as BSTRs, colors as 32-bit OLE_COLOR values held in uint, and handles as
 * 32-bit ints. No member uses PreserveSig, so a failed HRESULT from any call reaches the caller as
 * an exception rather than a return code.
 */
using System.Runtime.InteropServices;

namespace gregn6Lib
{
    /// <summary>
    /// ComImport means the runtime supplies no implementation: an instance is a COM object cast to
    /// this type, and the cast does a QueryInterface for the Guid below, throwing
    /// InvalidCastException if the object lacks that IID. The IGRControl base is not laid out in
    /// this interface's vtable, so every member callable through this interface must be declared
    /// here, in slot order.
    /// </summary>
    [ComImport]
    [Guid("530A8E53-DFD5-4B95-A4F3-636E00D801D8")]
    [TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface IGRBarcode : IGRControl
    {
        /// <summary>
        /// Declaration order, not DispId order, sets the vtable slots, which is why 1002 comes
        /// before 1000. Inserting, removing or sorting members shifts every later slot, and
        /// early-bound calls then land on the wrong method.
        /// </summary>
        [DispId(1002)]
        string Tag
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // A null string is marshaled as a null BSTR, and an empty string as an empty BSTR.
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The argument is marshaled as IDispatch, so it must be a COM object or a .NET object that
        /// can be exposed through a COM callable wrapper.
        /// </summary>
        [DispId(1003)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);

        /// <summary>
        /// FHidden only hides this member from type browsers; it stays callable through both the
        /// vtable and IDispatch.
        /// </summary>
        [DispId(1000)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjSave();

        [DispId(1001)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjLoad();

        /// <summary>
        /// Read-only: there is no setter, so assigning ControlType does not compile.
        /// </summary>
        [DispId(1)]
        [ComAliasName("gregn6Lib.GRControlType")]
        GRControlType ControlType
        {
            [return: ComAliasName("gregn6Lib.GRControlType")]
            get;
        }

        [DispId(2)]
        IGRFont Font
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Marshaled as IUnknown, so the caller gets a plain object and must cast it to a specific
        /// interface, which triggers a QueryInterface, before using it.
        /// </summary>
        [DispId(3)]
        object Parent
        {
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }

        [DispId(4)]
        string Name
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// ComAliasName only records the type-library alias; the value travels as a plain unsigned
        /// 32-bit integer with no color conversion on the managed side.
        /// </summary>
        [DispId(5)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor
        {
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [param: In, ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        [DispId(6)]
        [ComAliasName("gregn6Lib.GRBackStyle")]
        GRBackStyle BackStyle
        {
            [return: ComAliasName("gregn6Lib.GRBackStyle")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRBackStyle")]
            set;
        }

        [DispId(7)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor
        {
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [param: In, ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        [DispId(8)]
        IGRBorder Border
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Position and size are doubles, while the padding values below are ints, so fractional
        /// padding cannot be expressed through this interface.
        /// </summary>
        [DispId(15)]
        double Left { get; [param: In] set; }

        [DispId(16)]
        double Top { get; [param: In] set; }

        [DispId(17)]
        double Width { get; [param: In] set; }

        [DispId(18)]
        double Height { get; [param: In] set; }

        /// <summary>
        /// No range is enforced on the managed side; any int, including a negative one, passes
        /// through unchanged.
        /// </summary>
        [DispId(20)]
        int PaddingLeft { get; [param: In] set; }

        [DispId(21)]
        int PaddingRight { get; [param: In] set; }

        [DispId(22)]
        int PaddingTop { get; [param: In] set; }

        [DispId(23)]
        int PaddingBottom { get; [param: In] set; }

        /// <summary>
        /// Enum-typed properties are marshaled as their underlying integer, so a value cast from an
        /// arbitrary int reaches the component unchecked.
        /// </summary>
        [DispId(25)]
        [ComAliasName("gregn6Lib.GRAnchorStyles")]
        GRAnchorStyles Anchor
        {
            [return: ComAliasName("gregn6Lib.GRAnchorStyles")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRAnchorStyles")]
            set;
        }

        [DispId(26)]
        [ComAliasName("gregn6Lib.GRDockStyle")]
        GRDockStyle Dock
        {
            [return: ComAliasName("gregn6Lib.GRDockStyle")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRDockStyle")]
            set;
        }

        [DispId(27)]
        [ComAliasName("gregn6Lib.GRCenterStyle")]
        GRCenterStyle Center
        {
            [return: ComAliasName("gregn6Lib.GRCenterStyle")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRCenterStyle")]
            set;
        }

        [DispId(28)]
        string AlignColumn
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(29)]
        string AlignColumnEx
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(30)]
        [ComAliasName("gregn6Lib.GRAlignColumnStyle")]
        GRAlignColumnStyle AlignColumnSide
        {
            [return: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRAlignColumnStyle")]
            set;
        }

        [DispId(31)]
        bool Locked { get; [param: In] set; }

        [DispId(32)]
        [ComAliasName("gregn6Lib.GRShiftMode")]
        GRShiftMode ShiftMode
        {
            [return: ComAliasName("gregn6Lib.GRShiftMode")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRShiftMode")]
            set;
        }

        [DispId(35)]
        [ComAliasName("gregn6Lib.GRPrintType")]
        GRPrintType PrintType
        {
            [return: ComAliasName("gregn6Lib.GRPrintType")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRPrintType")]
            set;
        }

        [DispId(36)]
        bool Visible { get; [param: In] set; }

        [DispId(37)]
        [ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor Cursor
        {
            [return: ComAliasName("gregn6Lib.GRDisplayCursor")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRDisplayCursor")]
            set;
        }

        [DispId(38)]
        bool CustomDraw { get; [param: In] set; }

        [DispId(40)]
        string HyperlinkText
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(45)]
        string CustomDrawScript
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Each As... getter is marshaled as an interface pointer, so the caller receives a typed
        /// wrapper directly and needs no separate cast.
        /// </summary>
        [DispId(50)]
        IGRTextBox AsTextBox
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(51)]
        IGRChart AsChart
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(52)]
        IGRStaticBox AsStaticBox
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(53)]
        IGRShapeBox AsShapeBox
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(54)]
        IGRSystemVarBox AsSystemVarBox
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(55)]
        IGRFieldBox AsFieldBox
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(56)]
        IGRSummaryBox AsSummaryBox
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(57)]
        IGRPictureBox AsPictureBox
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(58)]
        IGRRichTextBox AsRichTextBox
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(59)]
        IGRMemoBox AsMemoBox
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(60)]
        IGRSubReport AsSubReport
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(61)]
        IGRLine AsLine
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Returns this same interface type, and so is declared after the other As... getters and
        /// before AsFreeGrid in the vtable.
        /// </summary>
        [DispId(62)]
        IGRBarcode AsBarcode
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(63)]
        IGRFreeGrid AsFreeGrid
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The last two parameters are named Right and Bottom, unlike the Width and Height
        /// properties, so callers should not pass a width or height here on the strength of the
        /// property names.
        /// </summary>
        [DispId(70)]
        void SetBounds([In] double Left, [In] double Top, [In] double Right, [In] double Bottom);

        [DispId(71)]
        void BringToFront();

        [DispId(72)]
        void SendToBack();

        [DispId(73)]
        void LoadCursorFile([In, MarshalAs(UnmanagedType.BStr)] string PathFile);

        [DispId(74)]
        void DrawDefault();

        /// <summary>
        /// The FHidden flag sits on the getter, so only the accessor is hidden; the property is
        /// read-only either way.
        /// </summary>
        [DispId(80)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint _RealViewBackColor
        {
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
        }

        /// <summary>
        /// An OLE_HANDLE is declared here as a 32-bit int, so the handle reaches managed code as an
        /// int whatever the process bitness.
        /// </summary>
        [DispId(81)]
        [ComAliasName("stdole.OLE_HANDLE")]
        int _CursorHandle
        {
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }

        [DispId(82)]
        [ComAliasName("stdole.OLE_HANDLE")]
        int _ControlHandle
        {
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }

        /// <summary>
        /// Declared void, so despite its name no value comes back; the caller can only observe
        /// failure, as an exception from the HRESULT.
        /// </summary>
        [DispId(83)]
        void _HasCustomDrawScript();

        /// <summary>
        /// Both arguments are handles passed as 32-bit ints and are handed to the component without
        /// interpretation on the managed side.
        /// </summary>
        [DispId(84)]
        void _Draw([In, ComAliasName("stdole.OLE_HANDLE")] int pDrawDevice, [In, ComAliasName("stdole.OLE_HANDLE")] int pDrawRect);

        /// <summary>
        /// BorderWidth is a double, whereas BorderColor below is a 32-bit OLE_COLOR and
        /// BorderStyles is an enum flag type marshaled as an integer.
        /// </summary>
        [DispId(90)]
        double BorderWidth { get; [param: In] set; }

        [DispId(91)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BorderColor
        {
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [param: In, ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        [DispId(92)]
        [ComAliasName("gregn6Lib.GRBorderStyles")]
        GRBorderStyles BorderStyles
        {
            [return: ComAliasName("gregn6Lib.GRBorderStyles")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRBorderStyles")]
            set;
        }

        [DispId(101)]
        [ComAliasName("gregn6Lib.GRBarcodeType")]
        GRBarcodeType BarcodeType
        {
            [return: ComAliasName("gregn6Lib.GRBarcodeType")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRBarcodeType")]
            set;
        }

        [DispId(102)]
        [ComAliasName("gregn6Lib.GRStringAlignment")]
        GRStringAlignment Alignment
        {
            [return: ComAliasName("gregn6Lib.GRStringAlignment")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRStringAlignment")]
            set;
        }

        /// <summary>
        /// The ratio and width are doubles passed through as given; the managed declaration applies
        /// no minimum or scaling.
        /// </summary>
        [DispId(103)]
        double BarRatio { get; [param: In] set; }

        [DispId(104)]
        double BarWidth { get; [param: In] set; }

        [DispId(105)]
        [ComAliasName("gregn6Lib.GRBarcodeCaptionPosition")]
        GRBarcodeCaptionPosition CaptionPosition
        {
            [return: ComAliasName("gregn6Lib.GRBarcodeCaptionPosition")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRBarcodeCaptionPosition")]
            set;
        }

        [DispId(106)]
        [ComAliasName("gregn6Lib.GRStringAlignment")]
        GRStringAlignment CaptionAlignment
        {
            [return: ComAliasName("gregn6Lib.GRStringAlignment")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRStringAlignment")]
            set;
        }

        /// <summary>
        /// A bool is marshaled for COM interop as a VARIANT_BOOL by default on dual interfaces, so
        /// true crosses as -1 and false as 0.
        /// </summary>
        [DispId(107)]
        bool CheckSum { get; [param: In] set; }

        [DispId(109)]
        [ComAliasName("gregn6Lib.GRBarcodeDirection")]
        GRBarcodeDirection Direction
        {
            [return: ComAliasName("gregn6Lib.GRBarcodeDirection")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRBarcodeDirection")]
            set;
        }

        /// <summary>
        /// Text is read/write, while DisplayText below has only a getter, so the two cannot be used
        /// interchangeably for assignment.
        /// </summary>
        [DispId(110)]
        string Text
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Read-only: assigning DisplayText does not compile, and writes must go through Text or
        /// another setter.
        /// </summary>
        [DispId(120)]
        string DisplayText
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// The PDF417 and QR settings are plain ints with no managed-side range checks; whatever
        /// value is set is forwarded as is.
        /// </summary>
        [DispId(130)]
        int PDF417Rows { get; [param: In] set; }

        [DispId(131)]
        int PDF417Columns { get; [param: In] set; }

        [DispId(132)]
        int PDF417ErrorLevel { get; [param: In] set; }

        [DispId(133)]
        bool PDF417Simple { get; [param: In] set; }

        [DispId(145)]
        int QRCodeErrorLevel { get; [param: In] set; }

        [DispId(146)]
        int QRCodeVersion { get; [param: In] set; }

        [DispId(147)]
        int QRCodeMask { get; [param: In] set; }

        /// <summary>
        /// These matrix settings are enums and an int; like the other enums they cross as integers,
        /// so an undefined value is not rejected here.
        /// </summary>
        [DispId(150)]
        [ComAliasName("gregn6Lib.GRDtmxEncoding")]
        GRDtmxEncoding DtmxEncoding
        {
            [return: ComAliasName("gregn6Lib.GRDtmxEncoding")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRDtmxEncoding")]
            set;
        }

        [DispId(151)]
        [ComAliasName("gregn6Lib.GRDtmxMatrixSize")]
        GRDtmxMatrixSize DtmxMatrixSize
        {
            [return: ComAliasName("gregn6Lib.GRDtmxMatrixSize")]
            get;
            [param: In, ComAliasName("gregn6Lib.GRDtmxMatrixSize")]
            set;
        }

        [DispId(152)]
        int DtmxModuleSize { get; [param: In] set; }

        /// <summary>
        /// Being the last declared member, DataField has the highest vtable slot; members appended
        /// after it leave every earlier slot unchanged.
        /// </summary>
        [DispId(190)]
        string DataField
        {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
