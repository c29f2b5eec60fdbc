/*
 * Declares the managed face of a COM text box object so .NET code can read and set its layout,
 * appearance, text and scripting members, and move it between interfaces. No member has a managed
 * body: the runtime forwards each call to the COM object. Late-bound callers reach a member by its
 * DispId, and early-bound callers reach it by its slot, which follows declaration order. The As*
 * properties return interfaces typed to each control kind, and most members whose names begin with
 * an underscore carry an extra TypeLibFunc flag. Warning 1591 is silenced here because no member
 * has XML documentation, and it is restored at the end.
 */
#pragma warning disable 1591

namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport tells the runtime that an existing COM object implements this type. The Guid is
    /// the interface ID the runtime asks for through QueryInterface when an object is cast to
    /// IGRTextBox, so a wrong value makes that cast throw InvalidCastException. There is no
    /// InterfaceType attribute, so the interface is dual and member order fixes the vtable slots:
    /// reordering, adding or removing members moves early-bound calls onto the wrong native
    /// function. A ComImport interface's vtable holds only the members declared in it, so any base
    /// member needed through these slots must be listed here.
    /// </summary>
    [ComImport()]
    [Guid("6A246AC9-1715-40B6-A483-DE9F3E8DA43C")]
    [TypeLibType(((short)(4288)))]
    public interface IGRTextBox : IGRControl
    {
        /// <summary>
        /// A free-form string property. As with every property here, the get and the put share one
        /// DispId, and each accessor repeats it, so the number on the property and on both
        /// accessors must stay identical.
        /// </summary>
        [DispId(1002)]
        string Tag
        {
            // InternalCall with ComImport means the runtime supplies the call. The returned BSTR
            // is copied into a managed string and then freed by the marshaler. PreserveSig is not
            // set, so a failing HRESULT from the object comes back as an exception rather than a
            // return value.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1002)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;

            // The marshaler builds a temporary BSTR copy of the managed string for the length of
            // the call, and a null string passes as a null BSTR. How the object treats an empty or
            // null value is decided inside the object.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1002)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The argument is passed as an IDispatch pointer, so it has to be something that can be
        /// exposed through IDispatch, and null passes as a null pointer. DispIds 1000 to 1003 sit
        /// apart from the numbering used by the other members.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(1003)]
        void Assign([In()] [MarshalAs(UnmanagedType.IDispatch)] object Object);

        /// <summary>
        /// Takes nothing and returns nothing through this signature. The TypeLibFunc value here
        /// also appears on _ObjLoad, the three underscore handle and colour getters,
        /// _ExportXlsFormat and _FetchExportData.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short)(64)))]
        [DispId(1000)]
        void _ObjSave();

        /// <summary>
        /// Paired by DispId with _ObjSave (1000 and 1001) and carries the same TypeLibFunc flag.
        /// Like _ObjSave, it has no parameters.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short)(64)))]
        [DispId(1001)]
        void _ObjLoad();

        /// <summary>
        /// Read-only. ComAliasName only records the type-library alias name and does not change
        /// marshaling, so the enum crosses the boundary as its underlying integer. The same holds
        /// for every ComAliasName on this interface.
        /// </summary>
        [DispId(1)]
        [ComAliasName("gregn6Lib.GRControlType")]
        GRControlType ControlType
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: ComAliasName("gregn6Lib.GRControlType")]
            get;
        }

        /// <summary>
        /// Get-only. The returned interface pointer is wrapped in a runtime callable wrapper, and
        /// because there is no setter the font can only be changed through members of IGRFont.
        /// </summary>
        [DispId(2)]
        IGRFont Font
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(2)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Marshaled as IUnknown, so it arrives typed only as object. Casting it to a specific
        /// interface triggers QueryInterface, and the cast throws if the parent does not support
        /// that interface.
        /// </summary>
        [DispId(3)]
        object Parent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(3)]
            [return: MarshalAs(UnmanagedType.IUnknown)]
            get;
        }

        /// <summary>
        /// Read and written as BSTR in the same way as Tag. Whether the object enforces uniqueness
        /// or rejects empty names is decided inside the object.
        /// </summary>
        [DispId(4)]
        string Name
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(4)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(4)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// OLE_COLOR is a 32-bit value, exposed here as uint. For a plain RGB colour the low byte
        /// is red, the next byte green and the next byte blue, so red 0x12, green 0x34 and blue
        /// 0x56 give 0x00563412.
        /// </summary>
        [DispId(5)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(5)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(5)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        /// <summary>
        /// An enum-typed property. Its DispId 6 lies in the 1 to 8 run shared with ControlType,
        /// Font, Parent, Name and the colour members.
        /// </summary>
        [DispId(6)]
        [ComAliasName("gregn6Lib.GRBackStyle")]
        GRBackStyle BackStyle
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(6)]
            [return: ComAliasName("gregn6Lib.GRBackStyle")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(6)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRBackStyle")]
            set;
        }

        /// <summary>
        /// Uses the same OLE_COLOR encoding as BackColor, so the same byte order applies when
        /// building a value.
        /// </summary>
        [DispId(7)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(7)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(7)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        /// <summary>
        /// Get-only, returning an IGRBorder interface. Border width, colour and styles are also
        /// exposed as separate properties at DispIds 90 to 92.
        /// </summary>
        [DispId(8)]
        IGRBorder Border
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(8)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Left, Top, Width and Height are doubles at DispIds 15 to 18. Numbering jumps from 8 to
        /// 15, and late-bound clients bind to these exact numbers, so the gap must not be closed by
        /// renumbering.
        /// </summary>
        [DispId(15)]
        double Left
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(15)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(15)]
            [param: In()]
            set;
        }

        [DispId(16)]
        double Top
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(16)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(16)]
            [param: In()]
            set;
        }

        [DispId(17)]
        double Width
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(17)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(17)]
            [param: In()]
            set;
        }

        [DispId(18)]
        double Height
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(18)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(18)]
            [param: In()]
            set;
        }

        /// <summary>
        /// The four padding properties are whole numbers (int), whereas the position and size
        /// properties are doubles. What the object does with negative values is not visible here.
        /// </summary>
        [DispId(20)]
        int PaddingLeft
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(20)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(20)]
            [param: In()]
            set;
        }

        [DispId(21)]
        int PaddingRight
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(21)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(21)]
            [param: In()]
            set;
        }

        [DispId(22)]
        int PaddingTop
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(22)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(22)]
            [param: In()]
            set;
        }

        [DispId(23)]
        int PaddingBottom
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(23)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(23)]
            [param: In()]
            set;
        }

        /// <summary>
        /// An enum-typed property. Anchor, Dock and Center hold three separate enum values at
        /// DispIds 25 to 27.
        /// </summary>
        [DispId(25)]
        [ComAliasName("gregn6Lib.GRAnchorStyles")]
        GRAnchorStyles Anchor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(25)]
            [return: ComAliasName("gregn6Lib.GRAnchorStyles")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(25)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRAnchorStyles")]
            set;
        }

        /// <summary>
        /// Set through its own DispId 26, independent of Anchor. How the object resolves an Anchor
        /// and a Dock set together is not visible here.
        /// </summary>
        [DispId(26)]
        [ComAliasName("gregn6Lib.GRDockStyle")]
        GRDockStyle Dock
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(26)]
            [return: ComAliasName("gregn6Lib.GRDockStyle")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(26)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRDockStyle")]
            set;
        }

        [DispId(27)]
        [ComAliasName("gregn6Lib.GRCenterStyle")]
        GRCenterStyle Center
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(27)]
            [return: ComAliasName("gregn6Lib.GRCenterStyle")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(27)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRCenterStyle")]
            set;
        }

        /// <summary>
        /// A plain string. AlignColumnEx, directly below, is a second string at DispId 29, and
        /// AlignColumnSide at 30 is an enum, so the three are set separately.
        /// </summary>
        [DispId(28)]
        string AlignColumn
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(28)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(28)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(29)]
        string AlignColumnEx
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(29)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(29)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// An enum-typed property that sits next to the two AlignColumn strings.
        /// </summary>
        [DispId(30)]
        [ComAliasName("gregn6Lib.GRAlignColumnStyle")]
        GRAlignColumnStyle AlignColumnSide
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(30)]
            [return: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(30)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRAlignColumnStyle")]
            set;
        }

        /// <summary>
        /// In COM interfaces, bool marshals by default as VARIANT_BOOL, so true crosses as -1 and
        /// false as 0, converted both ways by the marshaler. This applies to every bool property
        /// here.
        /// </summary>
        [DispId(31)]
        bool Locked
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(31)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(31)]
            [param: In()]
            set;
        }

        /// <summary>
        /// An enum-typed property at DispId 32. The jump to 35 for PrintType is another gap that
        /// must keep its numbers.
        /// </summary>
        [DispId(32)]
        [ComAliasName("gregn6Lib.GRShiftMode")]
        GRShiftMode ShiftMode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(32)]
            [return: ComAliasName("gregn6Lib.GRShiftMode")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(32)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRShiftMode")]
            set;
        }

        /// <summary>
        /// An enum-typed property. Visible, directly below, is a separate bool, so the two are
        /// stored and set independently.
        /// </summary>
        [DispId(35)]
        [ComAliasName("gregn6Lib.GRPrintType")]
        GRPrintType PrintType
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(35)]
            [return: ComAliasName("gregn6Lib.GRPrintType")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(35)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRPrintType")]
            set;
        }

        [DispId(36)]
        bool Visible
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(36)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(36)]
            [param: In()]
            set;
        }

        /// <summary>
        /// An enum-typed property. LoadCursorFile (DispId 73) and _CursorHandle (DispId 81) are
        /// separate members, and nothing here ties their effects to this value.
        /// </summary>
        [DispId(37)]
        [ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor Cursor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(37)]
            [return: ComAliasName("gregn6Lib.GRDisplayCursor")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(37)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRDisplayCursor")]
            set;
        }

        /// <summary>
        /// A bool switch. CustomDrawScript (DispId 45) holds the string, DrawDefault (74) and _Draw
        /// (84) are separate methods, and _HasCustomDrawScript sits at 83.
        /// </summary>
        [DispId(38)]
        bool CustomDraw
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(38)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(38)]
            [param: In()]
            set;
        }

        /// <summary>
        /// A BSTR-marshaled string, read and written like Tag.
        /// </summary>
        [DispId(40)]
        string HyperlinkText
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(40)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(40)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// A script held as a string. The object keeps the text, and nothing in this declaration
        /// checks its content.
        /// </summary>
        [DispId(45)]
        string CustomDrawScript
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(45)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(45)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The As* properties (DispIds 50 to 63) are get-only, and each returns an interface
        /// pointer typed to one control interface. This one returns IGRTextBox, the same interface
        /// it is declared on. If the object returns a null pointer the property yields null, so
        /// check the result before use.
        /// </summary>
        [DispId(50)]
        IGRTextBox AsTextBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(50)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Typed as IGRChart. The value comes straight from the object, with no managed cast, so
        /// the returned interface is whatever pointer the object hands back.
        /// </summary>
        [DispId(51)]
        IGRChart AsChart
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(51)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(52)]
        IGRStaticBox AsStaticBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(52)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(53)]
        IGRShapeBox AsShapeBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(53)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(54)]
        IGRSystemVarBox AsSystemVarBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(54)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(55)]
        IGRFieldBox AsFieldBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(55)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(56)]
        IGRSummaryBox AsSummaryBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(56)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Returns an IGRPictureBox pointer. Like the other As* members it has no setter.
        /// </summary>
        [DispId(57)]
        IGRPictureBox AsPictureBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(57)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(58)]
        IGRRichTextBox AsRichTextBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(58)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(59)]
        IGRMemoBox AsMemoBox
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(59)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(60)]
        IGRSubReport AsSubReport
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(60)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(61)]
        IGRLine AsLine
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(61)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(62)]
        IGRBarcode AsBarcode
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(62)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The last of the As* run. The next member, SetBounds, starts the method block at DispId
        /// 70.
        /// </summary>
        [DispId(63)]
        IGRFreeGrid AsFreeGrid
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(63)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The four doubles are passed in the order Left, Top, Right, Bottom and are named as
        /// edges, not as sizes. Going by those names, a box with Left 1, Top 2, width 3 and height
        /// 0.5 takes Right 4 and Bottom 2.5.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(70)]
        void SetBounds([In()] double Left, [In()] double Top, [In()] double Right, [In()] double Bottom);

        /// <summary>
        /// Neither of the two z-order methods takes parameters or returns a value through this
        /// signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(71)]
        void BringToFront();

        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(72)]
        void SendToBack();

        /// <summary>
        /// The path is passed as a temporary BSTR. If the object reports a failing HRESULT, for
        /// instance on a file it cannot load, the call throws.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(73)]
        void LoadCursorFile([In()] [MarshalAs(UnmanagedType.BStr)] string PathFile);

        /// <summary>
        /// Takes no parameters. It sits in the method block at DispIds 70 to 74.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(74)]
        void DrawDefault();

        /// <summary>
        /// Get-only and flagged with TypeLibFunc. It uses the same OLE_COLOR encoding as BackColor,
        /// so the same byte order applies when reading it.
        /// </summary>
        [DispId(80)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint _RealViewBackColor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(80)]
            [TypeLibFunc(((short)(64)))]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
        }

        /// <summary>
        /// OLE_HANDLE is a 32-bit value, exposed here as int. The getter is read-only and carries
        /// the TypeLibFunc flag.
        /// </summary>
        [DispId(81)]
        [ComAliasName("stdole.OLE_HANDLE")]
        int _CursorHandle
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(64)))]
            [DispId(81)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }

        /// <summary>
        /// Another 32-bit OLE_HANDLE exposed as int. It has no setter.
        /// </summary>
        [DispId(82)]
        [ComAliasName("stdole.OLE_HANDLE")]
        int _ControlHandle
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(64)))]
            [DispId(82)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }

        /// <summary>
        /// Declared without the TypeLibFunc flag that most of the neighbouring underscore members
        /// carry. It has no parameters and no return value in this signature.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(83)]
        void _HasCustomDrawScript();

        /// <summary>
        /// Both arguments are 32-bit handles passed by value as int, in the order device then
        /// rectangle. This member has no TypeLibFunc flag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(84)]
        void _Draw([In()] [ComAliasName("stdole.OLE_HANDLE")] int pDrawDevice, [In()] [ComAliasName("stdole.OLE_HANDLE")] int pDrawRect);

        /// <summary>
        /// A double, matching the type of the position properties. BorderColor and BorderStyles
        /// follow at 91 and 92.
        /// </summary>
        [DispId(90)]
        double BorderWidth
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(90)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(90)]
            [param: In()]
            set;
        }

        /// <summary>
        /// Uses the OLE_COLOR encoding described for BackColor.
        /// </summary>
        [DispId(91)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BorderColor
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(91)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(91)]
            [param: In()]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }

        /// <summary>
        /// An enum whose type name is plural. It is read and written as a single integer value.
        /// </summary>
        [DispId(92)]
        [ComAliasName("gregn6Lib.GRBorderStyles")]
        GRBorderStyles BorderStyles
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(92)]
            [return: ComAliasName("gregn6Lib.GRBorderStyles")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(92)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRBorderStyles")]
            set;
        }

        /// <summary>
        /// Get-only and marshaled as an interface, so format settings are changed through
        /// IGRTextFormat, not by replacing the object.
        /// </summary>
        [DispId(100)]
        IGRTextFormat TextFormat
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(100)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// CanGrow and CanShrink are separate bools at DispIds 103 and 104, so each can be set
        /// without the other.
        /// </summary>
        [DispId(103)]
        bool CanGrow
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(103)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(103)]
            [param: In()]
            set;
        }

        [DispId(104)]
        bool CanShrink
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(104)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(104)]
            [param: In()]
            set;
        }

        /// <summary>
        /// A bool at DispId 105, marshaled as VARIANT_BOOL like the other flags.
        /// </summary>
        [DispId(105)]
        bool ShrinkFontToFit
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(105)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(105)]
            [param: In()]
            set;
        }

        /// <summary>
        /// A bool at DispId 106. The next DispId used is 130, further down.
        /// </summary>
        [DispId(106)]
        bool SpanToNewPage
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(106)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(106)]
            [param: In()]
            set;
        }

        /// <summary>
        /// ShowMoneyLabel and ShowMoneyLine are independent bools at DispIds 140 and 141.
        /// </summary>
        [DispId(140)]
        bool ShowMoneyLabel
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(140)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(140)]
            [param: In()]
            set;
        }

        [DispId(141)]
        bool ShowMoneyLine
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(141)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(141)]
            [param: In()]
            set;
        }

        /// <summary>
        /// A string read and written as BSTR. GetDisplayTextScript at 150 is a separate member.
        /// </summary>
        [DispId(145)]
        string DisplayText
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(145)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(145)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Despite its name, this is a read-write string property, not a method.
        /// _HasGetDisplayTextScript at DispId 162 is a separate member.
        /// </summary>
        [DispId(150)]
        string GetDisplayTextScript
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(150)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(150)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// DispId 130 is declared after 150. For early-bound calls the vtable slot comes from
        /// declaration order, not from the DispId, so putting these blocks into numeric order would
        /// shift every later slot.
        /// </summary>
        [DispId(130)]
        bool WordWrap
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(130)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(130)]
            [param: In()]
            set;
        }

        /// <summary>
        /// A bool at DispId 131, between WordWrap and TextAlign.
        /// </summary>
        [DispId(131)]
        bool EndEllipsis
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(131)]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(131)]
            [param: In()]
            set;
        }

        /// <summary>
        /// An enum at DispId 132, the last of the 130 to 132 block.
        /// </summary>
        [DispId(132)]
        [ComAliasName("gregn6Lib.GRTextAlign")]
        GRTextAlign TextAlign
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(132)]
            [return: ComAliasName("gregn6Lib.GRTextAlign")]
            get;

            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispId(132)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRTextAlign")]
            set;
        }

        /// <summary>
        /// A get-only string marshaled as BSTR and flagged with TypeLibFunc.
        /// </summary>
        [DispId(160)]
        string _ExportXlsFormat
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)(64)))]
            [DispId(160)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// Returns three values through out parameters, in the order number, format text and field
        /// type. The BSTR behind pFormatText is copied into a managed string and freed by the
        /// marshaler, and pDataType arrives as the enum's underlying integer. If the object reports
        /// failure, the call throws.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [TypeLibFunc(((short)(64)))]
        [DispId(161)]
        void _FetchExportData(out double pValue, [MarshalAs(UnmanagedType.BStr)] out string pFormatText, [ComAliasName("gregn6Lib.GRFieldType")] out GRFieldType pDataType);

        /// <summary>
        /// Takes no parameters, returns nothing through this signature, and has no TypeLibFunc
        /// flag. It closes the interface at DispId 162.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispId(162)]
        void _HasGetDisplayTextScript();
    }
}
#pragma warning restore 1591
