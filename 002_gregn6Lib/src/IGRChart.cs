/*
 * Declares the managed side of a COM dual interface for a chart object, so that .NET code can
 * drive the native component that implements it. No member has a managed body. Each one is marked
 * InternalCall, and the runtime forwards the call either through the interface vtable or through
 * IDispatch using the member's DispId. The members cover layout and appearance shared with other
 * controls, typed views of the object, series and group data, the legend and axes, fill colors,
 * and XML or per-point data loading. Slot order and DispId numbers form the contract with the
 * native object, so neither may change.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace gregn6Lib {
    /// <summary>
    /// ComImport with this Guid binds the interface to the native IID. When a COM object is cast to
    /// IGRChart, the runtime issues a QueryInterface for this IID. If the Guid is altered, every
    /// such cast fails with an InvalidCastException.
    /// </summary>
    [ComImport]
    [Guid("E66EBBF5-ED8D-44E7-8A6C-E6579ADCC7D4")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IGRChart : IGRControl {
        /// <summary>
        /// Strings cross the boundary as BSTR in both directions. The getter returns a BSTR that
        /// the marshaler converts to a managed string.
        /// </summary>
        [DispId(1002)]
        string Tag {
            // The getter and the setter are separate vtable slots taken in the order written, get
            // before set, and each one repeats the DispId because late-bound callers reach them by
            // that number.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1002)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1002)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The argument is marshaled as an IDispatch pointer, so the native side receives a
        /// dispatch interface rather than a typed one. A managed object passed here must be able to
        /// supply IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1003)]
        void Assign([In] [MarshalAs(UnmanagedType.IDispatch)] object Object);

        /// <summary>
        /// FHidden only hides the member from type-library browsers; it can still be called. DispId
        /// 1000 sits after 1002 and 1003 in declaration order, which shows that DispIds do not
        /// follow slot order and must not be renumbered to match it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(1000)]
        void _ObjSave();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1001)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjLoad();

        /// <summary>
        /// This property has a getter only. The enum crosses as its underlying integer, and
        /// ComAliasName records the type-library name without changing the marshaling.
        /// </summary>
        [ComAliasName("gregn6Lib.GRControlType")]
        [DispId(1)]
        GRControlType ControlType {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: ComAliasName("gregn6Lib.GRControlType")]
            get;
        }

        /// <summary>
        /// Font has no setter, so it cannot be replaced through this interface; any change goes
        /// through the returned IGRFont object. The result arrives as an interface pointer wrapped
        /// in a runtime callable wrapper.
        /// </summary>
        [DispId(2)]
        IGRFont Font {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Parent comes back as a bare IUnknown typed as object. A caller casts it to the interface
        /// it expects, and that cast performs a QueryInterface that throws InvalidCastException
        /// when the interface is not supported.
        /// </summary>
        [DispId(3)]
        object Parent {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }

        [DispId(4)]
        string Name {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// stdole's OLE_COLOR is a 32-bit value, which is why every color property here is uint.
        /// ComAliasName keeps the alias only for tools and has no effect on how the value is
        /// passed.
        /// </summary>
        [DispId(5)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        [DispId(6)]
        [ComAliasName("gregn6Lib.GRBackStyle")]
        GRBackStyle BackStyle {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            [return: ComAliasName("gregn6Lib.GRBackStyle")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRBackStyle")]
            set;
        }

        [ComAliasName("stdole.OLE_COLOR")]
        [DispId(7)]
        uint ForeColor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(7)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(7)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        /// <summary>
        /// Border is read-only like Font: changes are made through the returned IGRBorder, not by
        /// assigning a new one.
        /// </summary>
        [DispId(8)]
        IGRBorder Border {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(8)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Position and size are doubles and pass by value. Left, Top, Width and Height are four
        /// separate setter slots, so setting them one by one makes four native calls.
        /// </summary>
        [DispId(15)]
        double Left {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(15)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(15)]
            [param: In]
            set;
        }

        [DispId(16)]
        double Top {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(16)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(16)]
            [param: In]
            set;
        }

        [DispId(17)]
        double Width {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(17)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(17)]
            [param: In]
            set;
        }

        [DispId(18)]
        double Height {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(18)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(18)]
            [param: In]
            set;
        }

        /// <summary>
        /// The padding values are ints, unlike the double position and size properties above, so
        /// values moved between the two groups need an explicit conversion in C#.
        /// </summary>
        [DispId(20)]
        int PaddingLeft {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(20)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(20)]
            [param: In]
            set;
        }

        [DispId(21)]
        int PaddingRight {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(21)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(21)]
            [param: In]
            set;
        }

        [DispId(22)]
        int PaddingTop {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(22)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(22)]
            [param: In]
            set;
        }

        [DispId(23)]
        int PaddingBottom {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(23)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(23)]
            [param: In]
            set;
        }

        [ComAliasName("gregn6Lib.GRAnchorStyles")]
        [DispId(25)]
        GRAnchorStyles Anchor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(25)]
            [return: ComAliasName("gregn6Lib.GRAnchorStyles")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(25)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRAnchorStyles")]
            set;
        }

        [ComAliasName("gregn6Lib.GRDockStyle")]
        [DispId(26)]
        GRDockStyle Dock {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(26)]
            [return: ComAliasName("gregn6Lib.GRDockStyle")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(26)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRDockStyle")]
            set;
        }

        [DispId(27)]
        [ComAliasName("gregn6Lib.GRCenterStyle")]
        GRCenterStyle Center {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(27)]
            [return: ComAliasName("gregn6Lib.GRCenterStyle")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(27)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRCenterStyle")]
            set;
        }

        [DispId(28)]
        string AlignColumn {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(28)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(28)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(29)]
        string AlignColumnEx {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(29)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(29)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(30)]
        [ComAliasName("gregn6Lib.GRAlignColumnStyle")]
        GRAlignColumnStyle AlignColumnSide {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(30)]
            [return: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(30)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
            set;
        }

        /// <summary>
        /// A bool on a COM interface member marshals by default as VARIANT_BOOL, a 16-bit value in
        /// which true is -1 and false is 0. The runtime converts it to and from the managed bool.
        /// </summary>
        [DispId(31)]
        bool Locked {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(31)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(31)]
            [param: In]
            set;
        }

        [DispId(32)]
        [ComAliasName("gregn6Lib.GRShiftMode")]
        GRShiftMode ShiftMode {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(32)]
            [return: ComAliasName("gregn6Lib.GRShiftMode")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(32)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRShiftMode")]
            set;
        }

        [DispId(35)]
        [ComAliasName("gregn6Lib.GRPrintType")]
        GRPrintType PrintType {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(35)]
            [return: ComAliasName("gregn6Lib.GRPrintType")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(35)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRPrintType")]
            set;
        }

        [DispId(36)]
        bool Visible {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(36)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(36)]
            [param: In]
            set;
        }

        /// <summary>
        /// Cursor uses the same GRDisplayCursor enum as SeriesCursor and LegendCursor further down,
        /// so one set of values applies to all three.
        /// </summary>
        [DispId(37)]
        [ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor Cursor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(37)]
            [return: ComAliasName("gregn6Lib.GRDisplayCursor")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(37)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRDisplayCursor")]
            set;
        }

        [DispId(38)]
        bool CustomDraw {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(38)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(38)]
            [param: In]
            set;
        }

        [DispId(40)]
        string HyperlinkText {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(40)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(40)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(45)]
        string CustomDrawScript {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(45)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(45)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Each As... getter returns the object through one specific control interface, marshaled
        /// as an interface pointer. The interface type declared here must match what the native
        /// getter returns, or calls through the wrapper land in the wrong slots.
        /// </summary>
        [DispId(50)]
        IGRTextBox AsTextBox {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(50)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// AsChart returns this same interface type, IGRChart.
        /// </summary>
        [DispId(51)]
        IGRChart AsChart {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(51)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(52)]
        IGRStaticBox AsStaticBox {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(52)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(53)]
        IGRShapeBox AsShapeBox {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(53)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(54)]
        IGRSystemVarBox AsSystemVarBox {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(54)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(55)]
        IGRFieldBox AsFieldBox {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(55)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(56)]
        IGRSummaryBox AsSummaryBox {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(56)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(57)]
        IGRPictureBox AsPictureBox {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(57)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(58)]
        IGRRichTextBox AsRichTextBox {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(58)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(59)]
        IGRMemoBox AsMemoBox {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(59)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(60)]
        IGRSubReport AsSubReport {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(60)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(61)]
        IGRLine AsLine {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(61)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(62)]
        IGRBarcode AsBarcode {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(62)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(63)]
        IGRFreeGrid AsFreeGrid {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(63)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Takes four doubles by value. The last two parameters are named Right and Bottom, unlike
        /// the Width and Height properties, so callers must pass values in the form this parameter
        /// list names.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(70)]
        void SetBounds([In] double Left, [In] double Top, [In] double Right, [In] double Bottom);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(71)]
        void BringToFront();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(72)]
        void SendToBack();

        /// <summary>
        /// The path crosses as a single BSTR, and any failure to use it is reported only through
        /// the HRESULT, which is thrown as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(73)]
        void LoadCursorFile([In] [MarshalAs(UnmanagedType.BStr)] string PathFile);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(74)]
        void DrawDefault();

        /// <summary>
        /// This property is hidden and read-only, with no setter slot. It returns the same 32-bit
        /// OLE_COLOR form as BackColor.
        /// </summary>
        [ComAliasName("stdole.OLE_COLOR")]
        [DispId(80)]
        uint _RealViewBackColor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [DispId(80)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
        }

        /// <summary>
        /// OLE_HANDLE is declared as a 32-bit int, so the handle arrives as a plain integer. The
        /// runtime neither wraps it nor releases it, and ownership stays with whatever the native
        /// side decides.
        /// </summary>
        [ComAliasName("stdole.OLE_HANDLE")]
        [DispId(81)]
        int _CursorHandle {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [DispId(81)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }

        [DispId(82)]
        [ComAliasName("stdole.OLE_HANDLE")]
        int _ControlHandle {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(82)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(83)]
        void _HasCustomDrawScript();

        /// <summary>
        /// Both arguments are OLE_HANDLE values passed as 32-bit ints by value. No conversion is
        /// done, so the caller must supply raw handle values that the native side accepts.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(84)]
        void _Draw([In] [ComAliasName("stdole.OLE_HANDLE")] int pDrawDevice, [In] [ComAliasName("stdole.OLE_HANDLE")] int pDrawRect);

        /// <summary>
        /// The border settings have their own DispIds, 90 to 92. They are separate members from the
        /// IGRBorder object returned by Border.
        /// </summary>
        [DispId(90)]
        double BorderWidth {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(90)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(90)]
            [param: In]
            set;
        }

        [ComAliasName("stdole.OLE_COLOR")]
        [DispId(91)]
        uint BorderColor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(91)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(91)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        [ComAliasName("gregn6Lib.GRBorderStyles")]
        [DispId(92)]
        GRBorderStyles BorderStyles {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(92)]
            [return: ComAliasName("gregn6Lib.GRBorderStyles")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(92)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRBorderStyles")]
            set;
        }

        /// <summary>
        /// The chart-specific members start at DispId 102, after the control members above. Their
        /// slots still follow straight on from those members in declaration order.
        /// </summary>
        [DispId(102)]
        string Title {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(102)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(102)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// TitleFont and ValueFont are getter-only, like Font, so each font is adjusted through the
        /// object returned rather than by assigning a new one.
        /// </summary>
        [DispId(103)]
        IGRFont TitleFont {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(103)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(104)]
        IGRFont ValueFont {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(104)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(107)]
        bool Chart3D {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(107)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(107)]
            [param: In]
            set;
        }

        [DispId(108)]
        bool SingleSeriesColored {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(108)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(108)]
            [param: In]
            set;
        }

        /// <summary>
        /// The three axis properties are getter-only and each returns its own IGRChartAxis, so the
        /// X, Y and Y2 axes are configured independently through the returned objects.
        /// </summary>
        [DispId(115)]
        IGRChartAxis XAxis {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(115)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(116)]
        IGRChartAxis YAxis {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(116)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(117)]
        IGRChartAxis Y2Axis {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(117)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Series is getter-only; series are reached through the returned collection object.
        /// </summary>
        [DispId(118)]
        IGRChartSeriesCollection Series {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(118)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(120)]
        IGRRecordset Recordset {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(120)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// SeriesField and GroupField are settable strings, each followed by a bool toggle,
        /// SeriesAuto and GroupAuto. Both the strings and the toggles cross by value, so each
        /// assignment is a separate native call.
        /// </summary>
        [DispId(121)]
        string SeriesField {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(121)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(121)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(123)]
        bool SeriesAuto {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(123)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(123)]
            [param: In]
            set;
        }

        [DispId(124)]
        string GroupField {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(124)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(124)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(126)]
        bool GroupAuto {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(126)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(126)]
            [param: In]
            set;
        }

        [DispId(130)]
        bool LegendVisible {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(130)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(130)]
            [param: In]
            set;
        }

        [DispId(131)]
        bool LegendValueVisible {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(131)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(131)]
            [param: In]
            set;
        }

        [DispId(132)]
        bool LegendShowSum {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(132)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(132)]
            [param: In]
            set;
        }

        /// <summary>
        /// LegendAtBottom carries DispId 134 but is declared before LegendColumnCount, which has
        /// 133. Vtable callers depend on this declaration order and late-bound callers on the
        /// numbers, so the pair must not be re-sorted.
        /// </summary>
        [DispId(134)]
        bool LegendAtBottom {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(134)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(134)]
            [param: In]
            set;
        }

        [DispId(133)]
        int LegendColumnCount {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(133)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(133)]
            [param: In]
            set;
        }

        [DispId(135)]
        string LegendSumLabel {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(135)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(135)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// GroupCount and SeriesCount are settable. The GroupIndex and SeriesIndex arguments used
        /// below are checked only by the native object, because this interface does no managed
        /// range checking.
        /// </summary>
        [DispId(140)]
        int GroupCount {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(140)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(140)]
            [param: In]
            set;
        }

        [DispId(141)]
        int SeriesCount {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(141)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(141)]
            [param: In]
            set;
        }

        [DispId(142)]
        [ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor SeriesCursor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(142)]
            [return: ComAliasName("gregn6Lib.GRDisplayCursor")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(142)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRDisplayCursor")]
            set;
        }

        [DispId(143)]
        [ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor LegendCursor {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(143)]
            [return: ComAliasName("gregn6Lib.GRDisplayCursor")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(143)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRDisplayCursor")]
            set;
        }

        /// <summary>
        /// BarWidthPercent is a plain int with no managed bounds check. Any range limit is enforced
        /// only by the native setter, through its HRESULT.
        /// </summary>
        [DispId(150)]
        int BarWidthPercent {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(150)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(150)]
            [param: In]
            set;
        }

        [DispId(151)]
        bool NegativeAsZero {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(151)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(151)]
            [param: In]
            set;
        }

        [DispId(155)]
        double BubbleScalePerCm {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(155)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(155)]
            [param: In]
            set;
        }

        /// <summary>
        /// IndexerName makes the C# indexer compile to get_GroupLabel and set_GroupLabel, matching
        /// native parameterized property 160. In C#, chart[0] = "Q1" calls set_GroupLabel(0, "Q1"),
        /// and chart[0] reads it back.
        /// </summary>
        [IndexerName("GroupLabel")]
        [DispId(160)]
        string this[[In] int GroupIndex] {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(160)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(160)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// C# allows only one indexer per type, so the second parameterized property, SeriesLabel,
        /// is exposed as explicit get_/set_ methods sharing DispId 161, with SpecialName marking
        /// them as accessors. Call them directly, for example chart.get_SeriesLabel(1).
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(161)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_SeriesLabel([In] int SeriesIndex);

        /// <summary>
        /// The new value is the last parameter, after the index, as COM property-put methods with
        /// parameters require.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(161)]
        void set_SeriesLabel([In] int SeriesIndex, [In] [MarshalAs(UnmanagedType.BStr)] string pVal);

        /// <summary>
        /// Value takes two indices, series first and group second. For example, get_Value(2, 0)
        /// reads the entry at series 2, group 0, and set_Value(2, 0, 5.5) writes 5.5 to that same
        /// entry.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(162)]
        double get_Value([In] int SeriesIndex, [In] int GroupIndex);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(162)]
        void set_Value([In] int SeriesIndex, [In] int GroupIndex, [In] double pVal);

        /// <summary>
        /// ValueCount has a getter only and takes a series index, so the count is read per series
        /// and cannot be set through this interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(163)]
        int get_ValueCount([In] int SeriesIndex);

        /// <summary>
        /// The fill-color list has no setter. It is read through FillColorCount and get_FillColor,
        /// grown one color at a time with AddFillColor, and cleared with EmptyFillColors.
        /// </summary>
        [DispId(165)]
        int FillColorCount {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(165)]
            get;
        }

        /// <summary>
        /// Returns the color at Index as a 32-bit OLE_COLOR. An Index out of range is handled only
        /// by the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [DispId(166)]
        [return: ComAliasName("stdole.OLE_COLOR")]
        uint get_FillColor([In] int Index);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(167)]
        void AddFillColor([In] [ComAliasName("stdole.OLE_COLOR")] uint FillColor);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(168)]
        void EmptyFillColors();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(180)]
        void PrepareSnapShot();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(181)]
        void SnapShot();

        /// <summary>
        /// Each XML loader returns a bool marshaled as VARIANT_BOOL, alongside the HRESULT check. A
        /// false result therefore comes back as a normal value, not as an exception. The XML
        /// arrives as one BSTR, followed by three flags passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(183)]
        bool LoadDataFromXML([In] [MarshalAs(UnmanagedType.BStr)] string XML, [In] bool FirstSeries, [In] bool AutoSeries, [In] bool AutoGroup);

        /// <summary>
        /// The XY and XYZ loaders take only the AutoSeries flag, with no FirstSeries or AutoGroup
        /// flags like LoadDataFromXML.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(184)]
        bool LoadXYDataFromXML([In] [MarshalAs(UnmanagedType.BStr)] string XML, [In] bool AutoSeries);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(185)]
        bool LoadXYZDataFromXML([In] [MarshalAs(UnmanagedType.BStr)] string XML, [In] bool AutoSeries);

        /// <summary>
        /// Takes the series index and the coordinates by value. GetXYValue reads stored points back
        /// by series and an Index position.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(190)]
        void AddXYValue([In] int SeriesIndex, [In] double XVal, [In] double YVal);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(191)]
        void AddXYZValue([In] int SeriesIndex, [In] double XVal, [In] double YVal, [In] double ZVal);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(192)]
        void EmptyValues();

        /// <summary>
        /// The out parameters map to [out] double pointers. The native side writes both values, and
        /// the runtime copies them into the caller's variables when the call returns. There is no
        /// result value, so an invalid index can surface only as an exception from a failing
        /// HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(193)]
        void GetXYValue([In] int SeriesIndex, [In] int Index, out double pXVal, out double pYVal);

        /// <summary>
        /// This works like GetXYValue with a third out value. All three variables are written on a
        /// successful return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(194)]
        void GetXYZValue([In] int SeriesIndex, [In] int Index, out double pXVal, out double pYVal, out double pZVal);

        /// <summary>
        /// The text is addressed by series index and then group index, the same order as get_Value.
        /// It returns a BSTR converted to a managed string.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(195)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetValueText([In] int SeriesIndex, [In] int GroupIndex);

        /// <summary>
        /// The text to store comes last, after the two indices, as in set_Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(196)]
        void SetValueText([In] int SeriesIndex, [In] int GroupIndex, [In] [MarshalAs(UnmanagedType.BStr)] string ValueText);

        /// <summary>
        /// Takes the same series and group index pair, in the same order as get_Value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(197)]
        void MapToRecordset([In] int SeriesIndex, [In] int GroupIndex);

        /// <summary>
        /// This hidden handle, like _LegendCursorHandle below, is a plain 32-bit int that the
        /// runtime does not manage, the same as _CursorHandle.
        /// </summary>
        [ComAliasName("stdole.OLE_HANDLE")]
        [DispId(200)]
        int _SeriesCursorHandle {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [DispId(200)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }

        /// <summary>
        /// This is the last slot in the interface. Any new native member must be declared after it
        /// to keep every earlier slot where it is.
        /// </summary>
        [DispId(201)]
        [ComAliasName("stdole.OLE_HANDLE")]
        int _LegendCursorHandle {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [DispId(201)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }
    }
}
