/*
 * Declares a managed view of a native COM object's dual interface, so .NET code can set a placed
 * control's position, look and behaviour and reach the nested report object it holds. No member
 * has a body: each is an InternalCall that the runtime forwards across COM, turning strings into
 * BSTRs, colours into OLE_COLOR unsigned integers and handles into 32-bit integers. Managed code
 * keeps no state of its own here, so every getter and setter reads or changes the native object
 * directly. An instance comes from the native side and is reached by casting a COM object to this
 * interface, which is matched by its Guid.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using stdole;

    /// <summary>
    /// The Guid must equal the native interface identifier, or the cast from a COM object fails
    /// with an InvalidCastException. FDual means the members are reachable both through vtable
    /// slots and through IDispatch by DispId. With a ComImport interface, .NET builds the vtable
    /// from the order of the members declared here and does not lay out base-interface members in
    /// it. Every slot, inherited ones included, is therefore listed in sequence, and inserting,
    /// removing or reordering a member shifts every later call onto the wrong native function.
    /// </summary>
    [ComImport, Guid("CDAA7F5B-E100-49B7-93F2-6B66FC93BE55"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IGRSubReport : IGRControl
    {
        /// <summary>
        /// Tag and the next three members take DispIds 1000 to 1003, apart from the layout
        /// properties below. A BStr string crosses COM as a length-prefixed copy in each direction,
        /// so changing the returned string never changes the control.
        /// </summary>
        [DispId(1002)]
        string Tag { [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// The argument is marshalled as IDispatch, so it must be a COM object or a COM-callable
        /// managed object. How its values are copied into this control is left to the native side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1003)]
        void Assign([MarshalAs(UnmanagedType.IDispatch), In] object Object);
        /// <summary>
        /// FHidden keeps this and the other marked members out of type-library browsers. They still
        /// take vtable slots, so they must stay in place even if managed code never calls them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1000), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjSave();
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(1001)]
        void _ObjLoad();
        /// <summary>
        /// ControlType has only a getter because the kind of control is fixed by the native object.
        /// ComAliasName just records the type-library enum name and does not change marshalling.
        /// </summary>
        [DispId(1), ComAliasName("gregn6Lib.GRControlType")]
        GRControlType ControlType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: ComAliasName("gregn6Lib.GRControlType")] get; }
        /// <summary>
        /// Font and Border return interface pointers with no setter. The caller changes settings
        /// through the returned objects rather than by assigning new ones.
        /// </summary>
        [DispId(2)]
        IGRFont Font { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Parent comes back as a bare IUnknown wrapped in a managed object. To use it, the caller
        /// must cast it to a more specific interface.
        /// </summary>
        [DispId(3)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.IUnknown)] get; }
        [DispId(4)]
        string Name { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// OLE_COLOR travels as a 32-bit unsigned value. BackColor and ForeColor are held as raw
        /// uints, so a System.Drawing.Color has to be converted before it is assigned.
        /// </summary>
        [DispId(5), ComAliasName("stdole.OLE_COLOR")]
        uint BackColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [param: ComAliasName("stdole.OLE_COLOR"), In] set; }
        [DispId(6), ComAliasName("gregn6Lib.GRBackStyle")]
        GRBackStyle BackStyle { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [return: ComAliasName("gregn6Lib.GRBackStyle")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [param: ComAliasName("gregn6Lib.GRBackStyle"), In] set; }
        [DispId(7), ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] [param: ComAliasName("stdole.OLE_COLOR"), In] set; }
        [DispId(8)]
        IGRBorder Border { [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Position and size are doubles, while the Padding properties below are whole ints. Values
        /// set here reach the native object one property at a time, so a control is moved through a
        /// sequence of intermediate states.
        /// </summary>
        [DispId(15)]
        double Left { [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] [param: In] set; }
        [DispId(16)]
        double Top { [MethodImpl(MethodImplOptions.InternalCall), DispId(16)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(16)] [param: In] set; }
        [DispId(17)]
        double Width { [MethodImpl(MethodImplOptions.InternalCall), DispId(17)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(17)] [param: In] set; }
        [DispId(18)]
        double Height { [MethodImpl(MethodImplOptions.InternalCall), DispId(18)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(18)] [param: In] set; }
        /// <summary>
        /// The padding values are plain 32-bit integers; whatever range limits apply are enforced
        /// on the native side, not here.
        /// </summary>
        [DispId(20)]
        int PaddingLeft { [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] [param: In] set; }
        [DispId(21)]
        int PaddingRight { [MethodImpl(MethodImplOptions.InternalCall), DispId(21)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(21)] [param: In] set; }
        [DispId(22)]
        int PaddingTop { [MethodImpl(MethodImplOptions.InternalCall), DispId(22)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(22)] [param: In] set; }
        [DispId(23)]
        int PaddingBottom { [MethodImpl(MethodImplOptions.InternalCall), DispId(23)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(23)] [param: In] set; }
        /// <summary>
        /// Anchor, Dock, Center and the AlignColumn group are enums or strings passed through
        /// unchanged. Any check that a named column exists happens on the native side when the
        /// value is used.
        /// </summary>
        [DispId(25), ComAliasName("gregn6Lib.GRAnchorStyles")]
        GRAnchorStyles Anchor { [MethodImpl(MethodImplOptions.InternalCall), DispId(25)] [return: ComAliasName("gregn6Lib.GRAnchorStyles")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(25)] [param: ComAliasName("gregn6Lib.GRAnchorStyles"), In] set; }
        [DispId(26), ComAliasName("gregn6Lib.GRDockStyle")]
        GRDockStyle Dock { [MethodImpl(MethodImplOptions.InternalCall), DispId(26)] [return: ComAliasName("gregn6Lib.GRDockStyle")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(26)] [param: ComAliasName("gregn6Lib.GRDockStyle"), In] set; }
        [DispId(27), ComAliasName("gregn6Lib.GRCenterStyle")]
        GRCenterStyle Center { [MethodImpl(MethodImplOptions.InternalCall), DispId(27)] [return: ComAliasName("gregn6Lib.GRCenterStyle")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(27)] [param: ComAliasName("gregn6Lib.GRCenterStyle"), In] set; }
        /// <summary>
        /// AlignColumn and AlignColumnEx are separate BSTR properties with their own DispIds, and
        /// setting one does nothing to the other here.
        /// </summary>
        [DispId(28)]
        string AlignColumn { [MethodImpl(MethodImplOptions.InternalCall), DispId(28)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(28)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(29)]
        string AlignColumnEx { [MethodImpl(MethodImplOptions.InternalCall), DispId(29)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(29)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(30), ComAliasName("gregn6Lib.GRAlignColumnStyle")]
        GRAlignColumnStyle AlignColumnSide { [MethodImpl(MethodImplOptions.InternalCall), DispId(30)] [return: ComAliasName("gregn6Lib.GRAlignColumnStyle")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(30)] [param: ComAliasName("gregn6Lib.GRAlignColumnStyle"), In] set; }
        [DispId(31)]
        bool Locked { [MethodImpl(MethodImplOptions.InternalCall), DispId(31)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(31)] [param: In] set; }
        [DispId(32), ComAliasName("gregn6Lib.GRShiftMode")]
        GRShiftMode ShiftMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(32)] [return: ComAliasName("gregn6Lib.GRShiftMode")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(32)] [param: ComAliasName("gregn6Lib.GRShiftMode"), In] set; }
        [DispId(35), ComAliasName("gregn6Lib.GRPrintType")]
        GRPrintType PrintType { [MethodImpl(MethodImplOptions.InternalCall), DispId(35)] [return: ComAliasName("gregn6Lib.GRPrintType")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(35)] [param: ComAliasName("gregn6Lib.GRPrintType"), In] set; }
        [DispId(36)]
        bool Visible { [MethodImpl(MethodImplOptions.InternalCall), DispId(36)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(36)] [param: In] set; }
        [DispId(37), ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor Cursor { [MethodImpl(MethodImplOptions.InternalCall), DispId(37)] [return: ComAliasName("gregn6Lib.GRDisplayCursor")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(37)] [param: ComAliasName("gregn6Lib.GRDisplayCursor"), In] set; }
        [DispId(38)]
        bool CustomDraw { [MethodImpl(MethodImplOptions.InternalCall), DispId(38)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(38)] [param: In] set; }
        [DispId(40)]
        string HyperlinkText { [MethodImpl(MethodImplOptions.InternalCall), DispId(40)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(40)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(45)]
        string CustomDrawScript { [MethodImpl(MethodImplOptions.InternalCall), DispId(45)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(45)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// Each As property is a getter returning a typed interface pointer for the same native
        /// object. What comes back when the control is of another kind is decided by the native
        /// side, so a result should be checked for null before use.
        /// </summary>
        [DispId(50)]
        IGRTextBox AsTextBox { [MethodImpl(MethodImplOptions.InternalCall), DispId(50)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(51)]
        IGRChart AsChart { [MethodImpl(MethodImplOptions.InternalCall), DispId(51)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(52)]
        IGRStaticBox AsStaticBox { [MethodImpl(MethodImplOptions.InternalCall), DispId(52)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(53)]
        IGRShapeBox AsShapeBox { [MethodImpl(MethodImplOptions.InternalCall), DispId(53)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(54)]
        IGRSystemVarBox AsSystemVarBox { [MethodImpl(MethodImplOptions.InternalCall), DispId(54)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(55)]
        IGRFieldBox AsFieldBox { [MethodImpl(MethodImplOptions.InternalCall), DispId(55)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(56)]
        IGRSummaryBox AsSummaryBox { [MethodImpl(MethodImplOptions.InternalCall), DispId(56)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(57)]
        IGRPictureBox AsPictureBox { [MethodImpl(MethodImplOptions.InternalCall), DispId(57)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(58)]
        IGRRichTextBox AsRichTextBox { [MethodImpl(MethodImplOptions.InternalCall), DispId(58)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(59)]
        IGRMemoBox AsMemoBox { [MethodImpl(MethodImplOptions.InternalCall), DispId(59)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// AsSubReport returns this same interface type, which lets code holding any control
        /// interface reach the sub-report members without a managed cast.
        /// </summary>
        [DispId(60)]
        IGRSubReport AsSubReport { [MethodImpl(MethodImplOptions.InternalCall), DispId(60)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(61)]
        IGRLine AsLine { [MethodImpl(MethodImplOptions.InternalCall), DispId(61)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(62)]
        IGRBarcode AsBarcode { [MethodImpl(MethodImplOptions.InternalCall), DispId(62)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(63)]
        IGRFreeGrid AsFreeGrid { [MethodImpl(MethodImplOptions.InternalCall), DispId(63)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// All four bounds go over in a single call, unlike setting Left, Top, Width and Height one
        /// by one. The parameters are named Right and Bottom rather than width and height, and the
        /// native side receives them in that order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(70)]
        void SetBounds([In] double Left, [In] double Top, [In] double Right, [In] double Bottom);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(71)]
        void BringToFront();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(72)]
        void SendToBack();
        /// <summary>
        /// The path is sent as a BSTR and is opened by the native side. A missing or unreadable
        /// file shows up as a COM error, which surfaces as a COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(73)]
        void LoadCursorFile([In, MarshalAs(UnmanagedType.BStr)] string PathFile);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(74)]
        void DrawDefault();
        /// <summary>
        /// These hidden getters expose native values: a resolved colour and two handles typed
        /// OLE_HANDLE. Managed code receives the handles as ints and does not own them.
        /// </summary>
        [DispId(80), ComAliasName("stdole.OLE_COLOR")]
        uint _RealViewBackColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(80), TypeLibFunc(TypeLibFuncFlags.FHidden)] [return: ComAliasName("stdole.OLE_COLOR")] get; }
        /// <summary>
        /// _CursorHandle and _ControlHandle are getter-only, so these handles can be read but never
        /// replaced through this interface.
        /// </summary>
        [DispId(81), ComAliasName("stdole.OLE_HANDLE")]
        int _CursorHandle { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(81)] [return: ComAliasName("stdole.OLE_HANDLE")] get; }
        [ComAliasName("stdole.OLE_HANDLE"), DispId(82)]
        int _ControlHandle { [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(82)] [return: ComAliasName("stdole.OLE_HANDLE")] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(83)]
        void _HasCustomDrawScript();
        /// <summary>
        /// _Draw takes its device and rectangle as OLE_HANDLE ints. Both must be values the native
        /// side can interpret, because the marshaller passes them through without checking.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(84)]
        void _Draw([In, ComAliasName("stdole.OLE_HANDLE")] int pDrawDevice, [In, ComAliasName("stdole.OLE_HANDLE")] int pDrawRect);
        /// <summary>
        /// BorderWidth, BorderColor and BorderStyles set border values directly on the control.
        /// They sit alongside the Border object from DispId 8, and how the two relate is not
        /// visible here.
        /// </summary>
        [DispId(90)]
        double BorderWidth { [MethodImpl(MethodImplOptions.InternalCall), DispId(90)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(90)] [param: In] set; }
        [DispId(91), ComAliasName("stdole.OLE_COLOR")]
        uint BorderColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(91)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(91)] [param: ComAliasName("stdole.OLE_COLOR"), In] set; }
        [DispId(92), ComAliasName("gregn6Lib.GRBorderStyles")]
        GRBorderStyles BorderStyles { [MethodImpl(MethodImplOptions.InternalCall), DispId(92)] [return: ComAliasName("gregn6Lib.GRBorderStyles")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(92)] [param: ComAliasName("gregn6Lib.GRBorderStyles"), In] set; }
        /// <summary>
        /// Report has both a getter and a setter taking a GridppReport interface pointer, so a
        /// whole report object can be swapped in. ReportFile at DispId 115 is a separate string
        /// property that this interface does not tie to Report.
        /// </summary>
        [DispId(101)]
        GridppReport Report { [MethodImpl(MethodImplOptions.InternalCall), DispId(101)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(101)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// DispIds 102 to 109 are flags and a field list that apply to this control kind. Each is
        /// an independent property call; the native side decides how they combine.
        /// </summary>
        [DispId(102)]
        bool CanGrow { [MethodImpl(MethodImplOptions.InternalCall), DispId(102)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(102)] [param: In] set; }
        [DispId(103)]
        bool CanShrink { [MethodImpl(MethodImplOptions.InternalCall), DispId(103)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(103)] [param: In] set; }
        [DispId(104)]
        bool SpanToNewPage { [MethodImpl(MethodImplOptions.InternalCall), DispId(104)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(104)] [param: In] set; }
        [DispId(105)]
        bool ParentPageSettings { [MethodImpl(MethodImplOptions.InternalCall), DispId(105)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(105)] [param: In] set; }
        [DispId(106)]
        bool ResetPageNumber { [MethodImpl(MethodImplOptions.InternalCall), DispId(106)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(106)] [param: In] set; }
        [DispId(107)]
        bool ToNewExcelSheet { [MethodImpl(MethodImplOptions.InternalCall), DispId(107)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(107)] [param: In] set; }
        [DispId(108)]
        bool HideOnRecordsetEmpty { [MethodImpl(MethodImplOptions.InternalCall), DispId(108)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(108)] [param: In] set; }
        /// <summary>
        /// RelationFields is a single BSTR, so any list of several fields must be packed into one
        /// string in whatever format the native side parses.
        /// </summary>
        [DispId(109)]
        string RelationFields { [MethodImpl(MethodImplOptions.InternalCall), DispId(109)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(109)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        [DispId(115)]
        string ReportFile { [MethodImpl(MethodImplOptions.InternalCall), DispId(115)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(115)] [param: MarshalAs(UnmanagedType.BStr), In] set; }
        /// <summary>
        /// This is the final vtable slot. Any member added to the native interface later must be
        /// declared after it to keep the earlier slots aligned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(150), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ResetSaveFlag();
    }
}
