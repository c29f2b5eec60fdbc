/*
 * Exposes a native report control that computes and shows a summary value to managed code as a
 * COM-imported dual interface, with no managed state behind it. The accessors and methods are
 * runtime-supplied InternalCall stubs, so each get, set or call crosses straight into the native
 * object. Early-bound calls go through the vtable slot given by a member's position in this
 * declaration, while late-bound IDispatch calls use its DispId. Although it derives from
 * IGRTextBox, a ComImport interface takes vtable slots only from the members declared in it, so
 * the whole general control and text layout is repeated here before the block that starts at
 * DispId 200.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// The Guid is the interface ID the runtime sends to QueryInterface when a native object is
    /// cast to this interface, so changing it makes that cast fail. FDual declares both vtable and
    /// IDispatch access, FDispatchable marks it as derived from IDispatch, and FNonExtensible
    /// states that no members are added at run time beyond those described.
    /// </summary>
    [Guid("24de1ebe-5d9c-40ec-a11a-21af7d0c0d36")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport()]
    public interface IGRSummaryBox  : gregn6Lib.IGRTextBox
    {        
        /// <summary>
        /// Tag is declared first, so it takes the first slot after the IUnknown and IDispatch
        /// methods. Its DispId of 1002 does not affect that position: slots follow declaration
        /// order, and DispIds only need to be unique.
        /// </summary>
        [DispId(1002)]
        string Tag
        {
            // The native getter returns a BSTR, which the marshaller copies into a managed string
            // and then frees.
            [DispId(1002)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The value is passed in only, as a newly allocated BSTR, and the marshaller frees it
            // after the call returns.
            [DispId(1002)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        #region Methods

        /// <summary>
        /// Assign's argument is passed as an IDispatch pointer, so the native side sees an
        /// automation object rather than a managed reference. A null argument is passed as a null
        /// pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(1003)]
        void Assign([In()] [MarshalAs(UnmanagedType.IDispatch)] object Object);

        /// <summary>
        /// FHidden only hides _ObjSave from type library browsers and does not affect calls. It is
        /// declared after Assign even though its DispId is lower, and moving it would shift the
        /// slots of every member below it.
        /// </summary>
        [DispId(1000)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjSave();
        
        [DispId(1001)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjLoad();

        #endregion
        #region Properties

        /// <summary>
        /// ControlType is read-only. ComAliasName only records the type library alias, and the enum
        /// is passed as its underlying integer.
        /// </summary>
        [DispId(1)]
        [ComAliasName("gregn6Lib.GRControlType")]
        GRControlType ControlType
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [DispId(1)]
            [return: ComAliasName("gregn6Lib.GRControlType")]
            get;
        }
        /// <summary>
        /// Font has no setter. The getter returns an interface pointer that the runtime wraps as a
        /// runtime callable wrapper, so any change is made through the returned IGRFont object.
        /// </summary>
        [DispId(2)]
        gregn6Lib.IGRFont Font
        {
            [DispId(2)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Parent is passed as a plain IUnknown pointer and typed as object, so a caller has to
        /// cast it to a specific interface before using it, and that cast runs QueryInterface on
        /// the native object.
        /// </summary>
        [DispId(3)]
        object Parent
        {
            [DispId(3)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }
        /// <summary>
        /// Name is a read-write string that is passed as a BSTR in both directions, like Tag.
        /// </summary>
        [DispId(4)]
        string Name
        {
            [DispId(4)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(4)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// BackColor carries an OLE_COLOR as a raw 32-bit unsigned value with no conversion. In the
        /// usual 0x00BBGGRR layout, red is 0x000000FF and blue is 0x00FF0000.
        /// </summary>
        [DispId(5)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor
        {
            [DispId(5)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(5)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// The BackStyle enum is passed as its integer value. Any integer cast to GRBackStyle
        /// reaches the native side unchecked by the marshaller.
        /// </summary>
        [DispId(6)]
        [ComAliasName("gregn6Lib.GRBackStyle")]
        GRBackStyle BackStyle
        {
            [DispId(6)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRBackStyle")]
            get;
            [DispId(6)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRBackStyle")]
            set;
        }
        /// <summary>
        /// ForeColor uses the same raw OLE_COLOR encoding as BackColor.
        /// </summary>
        [DispId(7)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor
        {
            [DispId(7)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(7)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        /// <summary>
        /// Border is read-only like Font. Border settings are changed through the returned
        /// IGRBorder object, and BorderWidth, BorderColor and BorderStyles below act as separate
        /// entry points.
        /// </summary>
        [DispId(8)]
        gregn6Lib.IGRBorder Border
        {
            [DispId(8)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Left, Top, Width and Height are doubles that are passed by value. Each setter is its own
        /// native call, so setting all four takes four crossings, while SetBounds sets position and
        /// extent in one call.
        /// </summary>
        [DispId(15)]
        double Left
        {
            [DispId(15)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(15)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(16)]
        double Top
        {
            [DispId(16)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(16)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(17)]
        double Width
        {
            [DispId(17)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(17)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(18)]
        double Height
        {
            [DispId(18)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(18)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// The four padding values are ints, unlike the double position and size properties, so
        /// fractional padding cannot be expressed through this interface.
        /// </summary>
        [DispId(20)]
        int PaddingLeft
        {
            [DispId(20)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(20)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(21)]
        int PaddingRight
        {
            [DispId(21)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(21)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(22)]
        int PaddingTop
        {
            [DispId(22)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(22)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(23)]
        int PaddingBottom
        {
            [DispId(23)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(23)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// Anchor, Dock and Center are enum properties that are each passed as their integer.
        /// Because GRAnchorStyles is plural, its value may combine flags, which pass through as a
        /// single integer.
        /// </summary>
        [DispId(25)]
        [ComAliasName("gregn6Lib.GRAnchorStyles")]
        GRAnchorStyles Anchor
        {
            [DispId(25)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRAnchorStyles")]
            get;
            [DispId(25)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRAnchorStyles")]
            set;
        }
        [DispId(26)]
        [ComAliasName("gregn6Lib.GRDockStyle")]
        GRDockStyle Dock
        {
            [DispId(26)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRDockStyle")]
            get;
            [DispId(26)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRDockStyle")]
            set;
        }
        [DispId(27)]
        [ComAliasName("gregn6Lib.GRCenterStyle")]
        GRCenterStyle Center
        {
            [DispId(27)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRCenterStyle")]
            get;
            [DispId(27)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRCenterStyle")]
            set;
        }
        
        
        /// <summary>
        /// AlignColumn and AlignColumnEx are separate read-write BSTR properties with consecutive
        /// DispIds. A null managed string is passed as a null BSTR.
        /// </summary>
        [DispId(28)]
        string AlignColumn
        {
            [DispId(28)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(28)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(29)]
        string AlignColumnEx
        {
            [DispId(29)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(29)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// AlignColumnSide takes a GRAlignColumnStyle enum and sits in the slot right after the two
        /// AlignColumn strings.
        /// </summary>
        [DispId(30)]
        [ComAliasName("gregn6Lib.GRAlignColumnStyle")]
        GRAlignColumnStyle AlignColumnSide
        {
            [DispId(30)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
            get;
            [DispId(30)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
            set;
        }
        /// <summary>
        /// In COM interop a bool is marshalled by default as VARIANT_BOOL, so true crosses as -1
        /// and false as 0. This applies to each bool property here.
        /// </summary>
        [DispId(31)]
        bool Locked
        {
            [DispId(31)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(31)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// ShiftMode and PrintType are enum properties that are passed as integers. Their meanings
        /// come from the native control.
        /// </summary>
        [DispId(32)]
        [ComAliasName("gregn6Lib.GRShiftMode")]
        GRShiftMode ShiftMode
        {
            [DispId(32)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRShiftMode")]
            get;
            [DispId(32)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRShiftMode")]
            set;
        }
        [DispId(35)]
        [ComAliasName("gregn6Lib.GRPrintType")]
        GRPrintType PrintType
        {
            [DispId(35)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRPrintType")]
            get;
            [DispId(35)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRPrintType")]
            set;
        }
        [DispId(36)]
        bool Visible
        {
            [DispId(36)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(36)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// The Cursor getter and setter pass a GRDisplayCursor value. LoadCursorFile and the hidden
        /// _CursorHandle getter are separate members that deal with cursors.
        /// </summary>
        [DispId(37)]
        [ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor Cursor
        {
            [DispId(37)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRDisplayCursor")]
            get;
            [DispId(37)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRDisplayCursor")]
            set;
        }
        /// <summary>
        /// CustomDraw is a bool flag stored on the native object. CustomDrawScript, DrawDefault and
        /// _Draw are declared separately below.
        /// </summary>
        [DispId(38)]
        bool CustomDraw
        {
            [DispId(38)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(38)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }

        /// <summary>
        /// HyperlinkText is a read-write BSTR string with the same marshalling as Name.
        /// </summary>
        [DispId(40)]
        string HyperlinkText
        {
            [DispId(40)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(40)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// CustomDrawScript is a BSTR string. Its DispId of 45 leaves a gap after 40, which does
        /// not matter because DispIds do not have to be contiguous.
        /// </summary>
        [DispId(45)]
        string CustomDrawScript
        {
            [DispId(45)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(45)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// This As group returns typed interface pointers from one native object. The runtime wraps
        /// each non-null result as a runtime callable wrapper, and a null pointer arrives as null.
        /// </summary>
        [DispId(50)]
        gregn6Lib.IGRTextBox AsTextBox
        {
            [DispId(50)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(51)]
        gregn6Lib.IGRChart AsChart
        {
            [DispId(51)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(52)]
        gregn6Lib.IGRStaticBox AsStaticBox
        {
            [DispId(52)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(53)]
        gregn6Lib.IGRShapeBox AsShapeBox
        {
            [DispId(53)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(54)]
        gregn6Lib.IGRSystemVarBox AsSystemVarBox
        {
            [DispId(54)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(55)]
        gregn6Lib.IGRFieldBox AsFieldBox
        {
            [DispId(55)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// AsSummaryBox returns this same interface type through a native call rather than a
        /// managed cast.
        /// </summary>
        [DispId(56)]
        gregn6Lib.IGRSummaryBox AsSummaryBox
        {
            [DispId(56)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(57)]
        gregn6Lib.IGRPictureBox AsPictureBox
        {
            [DispId(57)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(58)]
        gregn6Lib.IGRRichTextBox AsRichTextBox
        {
            [DispId(58)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(59)]
        gregn6Lib.IGRMemoBox AsMemoBox
        {
            [DispId(59)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(60)]
        gregn6Lib.IGRSubReport AsSubReport
        {
            [DispId(60)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(61)]
        gregn6Lib.IGRLine AsLine
        {
            [DispId(61)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(62)]
        gregn6Lib.IGRBarcode AsBarcode
        {
            [DispId(62)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(63)]
        gregn6Lib.IGRFreeGrid AsFreeGrid
        {
            [DispId(63)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        #endregion
        #region Methods

        /// <summary>
        /// SetBounds takes four doubles whose last two are named Right and Bottom, not Width and
        /// Height, so the callers pass edge coordinates. All four values cross in one call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(70)]
        void SetBounds([In()] double Left, [In()] double Top, [In()] double Right, [In()] double Bottom);

        /// <summary>
        /// BringToFront and SendToBack take no arguments and return nothing, so any failure can
        /// only surface as an exception from a failing HRESULT.
        /// </summary>
        [DispId(71)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void BringToFront();
        [DispId(72)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SendToBack();
        /// <summary>
        /// The path is passed as a BSTR, and the native object reads the file, not managed code.
        /// </summary>
        [DispId(73)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LoadCursorFile([In()] [MarshalAs(UnmanagedType.BStr)] string PathFile);
        /// <summary>
        /// DrawDefault takes no arguments, and its effect depends entirely on the native object's
        /// state.
        /// </summary>
        [DispId(74)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DrawDefault();

        #endregion
        #region Properties

        /// <summary>
        /// This hidden read-only color uses the same raw OLE_COLOR encoding as BackColor.
        /// </summary>
        [DispId(80)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint _RealViewBackColor
        {
            [DispId(80)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
        }
        /// <summary>
        /// _CursorHandle and _ControlHandle are hidden OLE_HANDLE values that are declared as
        /// 32-bit ints, so the handle arrives as a plain number with no wrapper or ownership
        /// tracking.
        /// </summary>
        [DispId(81)]
        [ComAliasName("stdole.OLE_HANDLE")]
        int _CursorHandle
        {
            [DispId(81)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }
        [DispId(82)]
        [ComAliasName("stdole.OLE_HANDLE")]
        int _ControlHandle
        {
            [DispId(82)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }

        #endregion
        #region Methods

        [DispId(83)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void _HasCustomDrawScript();
        /// <summary>
        /// _Draw takes two OLE_HANDLE values as plain ints, so the caller must supply raw native
        /// handles and no managed object is marshalled.
        /// </summary>
        [DispId(84)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void _Draw([In()] [ComAliasName("stdole.OLE_HANDLE")] int pDrawDevice, [In()] [ComAliasName("stdole.OLE_HANDLE")] int pDrawRect);

        #endregion
        #region Properties

        /// <summary>
        /// BorderWidth is a double, while BorderColor uses the raw OLE_COLOR encoding and
        /// BorderStyles is an enum. All three are independent native calls.
        /// </summary>
        [DispId(90)]
        double BorderWidth
        {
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
        uint BorderColor
        {
            [DispId(91)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [DispId(91)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        [DispId(92)]
        [ComAliasName("gregn6Lib.GRBorderStyles")]
        GRBorderStyles BorderStyles
        {
            [DispId(92)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRBorderStyles")]
            get;
            [DispId(92)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRBorderStyles")]
            set;
        }

        /// <summary>
        /// TextFormat is read-only and returns an IGRTextFormat object, so formatting is changed
        /// through that object.
        /// </summary>
        [DispId(100)]
        gregn6Lib.IGRTextFormat TextFormat
        {
            [DispId(100)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// CanGrow, CanShrink, ShrinkFontToFit and SpanToNewPage are VARIANT_BOOL flags with
        /// consecutive DispIds from 103.
        /// </summary>
        [DispId(103)]
        bool CanGrow
        {
            [DispId(103)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(103)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(104)]
        bool CanShrink
        {
            [DispId(104)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(104)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(105)]
        bool ShrinkFontToFit
        {
            [DispId(105)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(105)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(106)]
        bool SpanToNewPage
        {
            [DispId(106)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(106)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// ShowMoneyLabel and ShowMoneyLine are a bool pair with DispIds 140 and 141, and the
        /// declaration order keeps them in adjacent slots.
        /// </summary>
        [DispId(140)]
        bool ShowMoneyLabel
        {
            [DispId(140)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(140)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(141)]
        bool ShowMoneyLine
        {
            [DispId(141)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(141)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        /// <summary>
        /// DisplayText can be both read and written as a BSTR. The value that comes back from the
        /// getter is whatever the native object holds at the time of the call.
        /// </summary>
        [DispId(145)]
        string DisplayText
        {
            [DispId(145)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(145)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// GetDisplayTextScript is a read-write BSTR script string. _HasGetDisplayTextScript
        /// further below is a separate member.
        /// </summary>
        [DispId(150)]
        string GetDisplayTextScript
        {
            [DispId(150)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(150)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// WordWrap, EndEllipsis and TextAlign have DispIds from 130 but are declared after DispId
        /// 150. Their slots follow this position, not the numbers.
        /// </summary>
        [DispId(130)]
        bool WordWrap
        {
            [DispId(130)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(130)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(131)]
        bool EndEllipsis
        {
            [DispId(131)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(131)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }
        [DispId(132)]
        [ComAliasName("gregn6Lib.GRTextAlign")]
        GRTextAlign TextAlign
        {
            [DispId(132)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRTextAlign")]
            get;
            [DispId(132)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRTextAlign")]
            set;
        }

        /// <summary>
        /// _ExportXlsFormat is a hidden read-only string that has only a getter.
        /// </summary>
        [DispId(160)]
        string _ExportXlsFormat
        {
            [DispId(160)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        #endregion
        #region Methods

        /// <summary>
        /// Each of the three out parameters is filled by the native call: the double is copied, the
        /// BSTR is converted to a managed string and freed, and the enum is read as an integer. The
        /// caller must supply a variable for each, as in _FetchExportData(out v, out text, out
        /// type).
        /// </summary>
        [DispId(161)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _FetchExportData(out double pValue, [MarshalAs(UnmanagedType.BStr)] out string pFormatText, [ComAliasName("gregn6Lib.GRFieldType")] out GRFieldType pDataType);
        /// <summary>
        /// _HasGetDisplayTextScript has no arguments or return value, and it is the last member of
        /// the shared block before the control's own members start at DispId 200.
        /// </summary>
        [DispId(162)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void _HasGetDisplayTextScript();
        #endregion

        // ---
        // ↓ この下はGRSummaryBox固有のインタフェースです。
        // ---

        // 集計方法
        [DispId(200)]
        [ComAliasName("gregn6Lib.GRSummaryFun")]
        GRSummaryFun SummaryFun
        {
            // SummaryFun is passed as a GRSummaryFun integer. Its members begin at DispId 200,
            // right after the shared block, so these slots depend on everything declared above
            // keeping its place.
            [DispId(200)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: ComAliasName("gregn6Lib.GRSummaryFun")]
            get;
            [DispId(200)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRSummaryFun")]
            set;
        }

        // データフィールド
        [DispId(201)]
        string DataField
        {
            // DataField is a read-write BSTR string.
            [DispId(201)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(201)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        // 書式設定
        [DispId(202)]
        string Format
        {
            // Format is a BSTR string with DispId 202. It is separate from the TextFormat object
            // property declared earlier.
            [DispId(202)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(202)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        // 集計結果
        [DispId(203)]
        double Value
        {
            // Value has both a getter and a setter and is passed as a double by value, with no
            // conversion in either direction.
            [DispId(203)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(203)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }

        // 順位
        [DispId(204)]
        int RankNo
        {
            // RankNo is a 32-bit int that is passed by value. It has no range check on the managed
            // side, so any int reaches the native object.
            [DispId(204)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
            [DispId(204)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            set;
        }

        /// <summary>
        /// DisplayField is a read-write BSTR string with DispId 205, and it is kept in the slot
        /// after RankNo.
        /// </summary>
        [DispId(205)]
        string DisplayField
        {
            [DispId(205)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(205)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// ConditionScript is the last declared member, so adding a member after it does not shift
        /// any existing slot, while inserting one anywhere above would.
        /// </summary>
        [DispId(206)]
        string ConditionScript
        {
            [DispId(206)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(206)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
