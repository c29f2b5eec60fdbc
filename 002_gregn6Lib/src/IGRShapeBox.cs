/*
 * Declares the managed COM interop view of a shape-box report control, so .NET code can call into
 * the gregn6Lib COM object through it. Every property access and method call is forwarded by the
 * runtime to the underlying COM object. Each member carries a DispId for late-bound IDispatch
 * calls. For early-bound calls, the order of declaration fixes the vtable slot order: generic
 * control members (position, padding, anchoring, typed casts) come first, then border settings,
 * then the shape-specific fill, line and corner settings. Strings cross as BSTRs, colors as
 * OLE_COLOR values held in uint, and handles as int.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace gregn6Lib
{
    /// <summary>
    /// The Guid is the interface ID that QueryInterface receives when a COM object is cast to
    /// IGRShapeBox, so it must match the COM side or the cast fails. Because the interface is
    /// ComImport, its vtable comes only from the members declared here, in this order. Inserting,
    /// removing or reordering members shifts the slots of every later member.
    /// </summary>
    [ComImport, Guid("C04A6143-7500-41EF-8062-BD89A0A92D40"), TypeLibType(4288)]
    public interface IGRShapeBox : IGRControl
    {
        /// <summary>
        /// The getter and setter share one DispId because IDispatch tells them apart by invoke kind
        /// (property get versus put), not by ID. Each later property repeats this pattern.
        /// </summary>
        [DispId(0x3ea)]
        string Tag { [DispId(0x3ea)][return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x3ea)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// The argument is marshaled as an IDispatch pointer, so the callee receives a dispatch
        /// interface rather than IUnknown.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3eb)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3e8), TypeLibFunc(0x40)]
        void _ObjSave();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), TypeLibFunc(0x40), DispId(0x3e9)]
        void _ObjLoad();

        /// <summary>
        /// ComAliasName only records the type-library type name. The value itself travels as the
        /// CLR enum GRControlType. This property has no setter, so the control type can only be
        /// read.
        /// </summary>
        [DispId(0x1)]
        [ComAliasName("gregn6Lib.GRControlType")]
        GRControlType ControlType { [DispId(0x1)][return: ComAliasName("gregn6Lib.GRControlType")] get; }

        /// <summary>
        /// Font and Border are exposed as read-only interface getters. Changes go through the
        /// returned object's own members rather than by assigning a new one.
        /// </summary>
        [DispId(0x2)]
        IGRFont Font { [DispId(0x2)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Parent is marshaled as plain IUnknown and surfaces as object. Callers must cast it to a
        /// concrete interface, which performs a QueryInterface for that interface's Guid.
        /// </summary>
        [DispId(0x3)]
        object Parent { [DispId(0x3)][return: MarshalAs(UnmanagedType.IUnknown)] get; }

        [DispId(0x4)]
        string Name { [DispId(0x4)][return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x4)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// OLE_COLOR is an unsigned 32-bit value, which is why this property and the other color
        /// properties here use uint rather than int or a System.Drawing color.
        /// </summary>
        [ComAliasName("stdole.OLE_COLOR"), DispId(0x5)]
        uint BackColor { [DispId(0x5)][return: ComAliasName("stdole.OLE_COLOR")] get; [DispId(0x5)][param: In][param: ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(0x6)]
        [ComAliasName("gregn6Lib.GRBackStyle")]
        GRBackStyle BackStyle { [DispId(0x6)][return: ComAliasName("gregn6Lib.GRBackStyle")] get; [DispId(0x6)][param: In][param: ComAliasName("gregn6Lib.GRBackStyle")] set; }

        [ComAliasName("stdole.OLE_COLOR"), DispId(0x7)]
        uint ForeColor { [DispId(0x7)][return: ComAliasName("stdole.OLE_COLOR")] get; [DispId(0x7)][param: In][param: ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(0x8)]
        IGRBorder Border { [return: MarshalAs(UnmanagedType.Interface)][DispId(0x8)] get; }

        /// <summary>
        /// Position and size are doubles, whereas the padding properties that follow are ints.
        /// Values are not interchangeable between the two groups without conversion.
        /// </summary>
        [DispId(15)]
        double Left { [DispId(15)] get; [DispId(15)][param: In] set; }

        [DispId(0x10)]
        double Top { [DispId(0x10)] get; [DispId(0x10)][param: In] set; }

        [DispId(0x11)]
        double Width { [DispId(0x11)] get; [DispId(0x11)][param: In] set; }

        [DispId(0x12)]
        double Height { [DispId(0x12)] get; [DispId(0x12)][param: In] set; }

        [DispId(20)]
        int PaddingLeft { [DispId(20)] get; [DispId(20)][param: In] set; }

        [DispId(0x15)]
        int PaddingRight { [DispId(0x15)] get; [DispId(0x15)][param: In] set; }

        [DispId(0x16)]
        int PaddingTop { [DispId(0x16)] get; [DispId(0x16)][param: In] set; }

        [DispId(0x17)]
        int PaddingBottom { [DispId(0x17)] get; [DispId(0x17)][param: In] set; }

        [DispId(0x19)]
        [ComAliasName("gregn6Lib.GRAnchorStyles")]
        GRAnchorStyles Anchor { [DispId(0x19)][return: ComAliasName("gregn6Lib.GRAnchorStyles")] get; [DispId(0x19)][param: In][param: ComAliasName("gregn6Lib.GRAnchorStyles")] set; }

        [DispId(0x1a)]
        [ComAliasName("gregn6Lib.GRDockStyle")]
        GRDockStyle Dock { [DispId(0x1a)][return: ComAliasName("gregn6Lib.GRDockStyle")] get; [DispId(0x1a)][param: In][param: ComAliasName("gregn6Lib.GRDockStyle")] set; }

        [DispId(0x1b)]
        [ComAliasName("gregn6Lib.GRCenterStyle")]
        GRCenterStyle Center { [DispId(0x1b)][return: ComAliasName("gregn6Lib.GRCenterStyle")] get; [DispId(0x1b)][param: In][param: ComAliasName("gregn6Lib.GRCenterStyle")] set; }

        /// <summary>
        /// AlignColumn and AlignColumnEx are BSTR strings paired with the AlignColumnSide enum
        /// below. All three are settable independently through their own DispIds.
        /// </summary>
        [DispId(0x1c)]
        string AlignColumn { [DispId(0x1c)][return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x1c)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(0x1d)]
        string AlignColumnEx { [DispId(0x1d)][return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x1d)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        [ComAliasName("gregn6Lib.GRAlignColumnStyle"), DispId(30)]
        GRAlignColumnStyle AlignColumnSide { [DispId(30)][return: ComAliasName("gregn6Lib.GRAlignColumnStyle")] get; [DispId(30)][param: In][param: ComAliasName("gregn6Lib.GRAlignColumnStyle")] set; }

        [DispId(0x1f)]
        bool Locked { [DispId(0x1f)] get; [DispId(0x1f)][param: In] set; }

        [DispId(0x20)]
        [ComAliasName("gregn6Lib.GRShiftMode")]
        GRShiftMode ShiftMode { [DispId(0x20)][return: ComAliasName("gregn6Lib.GRShiftMode")] get; [DispId(0x20)][param: In][param: ComAliasName("gregn6Lib.GRShiftMode")] set; }

        [ComAliasName("gregn6Lib.GRPrintType"), DispId(0x23)]
        GRPrintType PrintType { [DispId(0x23)][return: ComAliasName("gregn6Lib.GRPrintType")] get; [DispId(0x23)][param: In][param: ComAliasName("gregn6Lib.GRPrintType")] set; }

        [DispId(0x24)]
        bool Visible { [DispId(0x24)] get; [DispId(0x24)][param: In] set; }

        [DispId(0x25), ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor Cursor { [DispId(0x25)][return: ComAliasName("gregn6Lib.GRDisplayCursor")] get; [DispId(0x25)][param: In][param: ComAliasName("gregn6Lib.GRDisplayCursor")] set; }

        [DispId(0x26)]
        bool CustomDraw { [DispId(0x26)] get; [param: In][DispId(0x26)] set; }

        [DispId(40)]
        string HyperlinkText { [DispId(40)][return: MarshalAs(UnmanagedType.BStr)] get; [DispId(40)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(0x2d)]
        string CustomDrawScript { [DispId(0x2d)][return: MarshalAs(UnmanagedType.BStr)] get; [DispId(0x2d)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// Each As* getter returns the control typed as one specific interface, so callers can
        /// reach specialized members without a manual cast. AsShapeBox returns this same interface
        /// type.
        /// </summary>
        [DispId(50)]
        IGRTextBox AsTextBox { [DispId(50)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x33)]
        IGRChart AsChart { [DispId(0x33)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x34)]
        IGRStaticBox AsStaticBox { [return: MarshalAs(UnmanagedType.Interface)][DispId(0x34)] get; }

        [DispId(0x35)]
        IGRShapeBox AsShapeBox { [return: MarshalAs(UnmanagedType.Interface)][DispId(0x35)] get; }

        [DispId(0x36)]
        IGRSystemVarBox AsSystemVarBox { [DispId(0x36)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x37)]
        IGRFieldBox AsFieldBox { [return: MarshalAs(UnmanagedType.Interface)][DispId(0x37)] get; }

        [DispId(0x38)]
        IGRSummaryBox AsSummaryBox { [DispId(0x38)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x39)]
        IGRPictureBox AsPictureBox { [DispId(0x39)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x3a)]
        IGRRichTextBox AsRichTextBox { [return: MarshalAs(UnmanagedType.Interface)][DispId(0x3a)] get; }

        [DispId(0x3b)]
        IGRMemoBox AsMemoBox { [DispId(0x3b)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(60)]
        IGRSubReport AsSubReport { [DispId(60)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x3d)]
        IGRLine AsLine { [return: MarshalAs(UnmanagedType.Interface)][DispId(0x3d)] get; }

        [DispId(0x3e)]
        IGRBarcode AsBarcode { [DispId(0x3e)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(0x3f)]
        IGRFreeGrid AsFreeGrid { [DispId(0x3f)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Unlike the Left, Top, Width and Height properties, this call takes four doubles named as
        /// edges (Left, Top, Right, Bottom). Arguments should not be passed in width and height
        /// form by mistake.
        /// </summary>
        [DispId(70), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetBounds([In] double Left, [In] double Top, [In] double Right, [In] double Bottom);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x47)]
        void BringToFront();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x48)]
        void SendToBack();
        /// <summary>
        /// PathFile is passed in as a BSTR; the method returns nothing, so any outcome is visible
        /// only through the COM call's own error reporting.
        /// </summary>
        [DispId(0x49), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void LoadCursorFile([In, MarshalAs(UnmanagedType.BStr)] string PathFile);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x4a)]
        void DrawDefault();

        [ComAliasName("stdole.OLE_COLOR"), DispId(80)]
        uint _RealViewBackColor { [TypeLibFunc(0x40), DispId(80)][return: ComAliasName("stdole.OLE_COLOR")] get; }

        /// <summary>
        /// Both handles are declared as OLE_HANDLE mapped to a 32-bit int, so any handle value read
        /// here is limited to that width.
        /// </summary>
        [ComAliasName("stdole.OLE_HANDLE"), DispId(0x51)]
        int _CursorHandle { [DispId(0x51), TypeLibFunc(0x40)][return: ComAliasName("stdole.OLE_HANDLE")] get; }

        [ComAliasName("stdole.OLE_HANDLE"), DispId(0x52)]
        int _ControlHandle { [TypeLibFunc(0x40), DispId(0x52)][return: ComAliasName("stdole.OLE_HANDLE")] get; }

        [DispId(0x53), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void _HasCustomDrawScript();

        /// <summary>
        /// The device and the rectangle are passed as OLE_HANDLE ints, not as managed objects.
        /// Whatever the caller supplies must already be a value that fits in 32 bits.
        /// </summary>
        [DispId(0x54), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void _Draw([In, ComAliasName("stdole.OLE_HANDLE")] int pDrawDevice, [In, ComAliasName("stdole.OLE_HANDLE")] int pDrawRect);

        /// <summary>
        /// These three properties configure the border directly with a double width, an OLE_COLOR
        /// and a GRBorderStyles value. They sit alongside the read-only Border interface getter
        /// declared earlier.
        /// </summary>
        [DispId(90)]
        double BorderWidth { [DispId(90)] get; [DispId(90)][param: In] set; }

        [ComAliasName("stdole.OLE_COLOR"), DispId(0x5b)]
        uint BorderColor { [DispId(0x5b)][return: ComAliasName("stdole.OLE_COLOR")] get; [DispId(0x5b)][param: In][param: ComAliasName("stdole.OLE_COLOR")] set; }

        [ComAliasName("gregn6Lib.GRBorderStyles"), DispId(0x5c)]
        GRBorderStyles BorderStyles { [DispId(0x5c)][return: ComAliasName("gregn6Lib.GRBorderStyles")] get; [DispId(0x5c)][param: In][param: ComAliasName("gregn6Lib.GRBorderStyles")] set; }

        /// <summary>
        /// Shape-specific members start here with the ShapeType enum. The later fill, line and
        /// corner properties sit next to it in the vtable.
        /// </summary>
        [DispId(0x65), ComAliasName("gregn6Lib.GRShapeType")]
        GRShapeType ShapeType { [DispId(0x65)][return: ComAliasName("gregn6Lib.GRShapeType")] get; [DispId(0x65)][param: In][param: ComAliasName("gregn6Lib.GRShapeType")] set; }

        /// <summary>
        /// LinePen is read-only, so the outline is adjusted through the returned IGRPen object
        /// rather than by assigning a new pen.
        /// </summary>
        [DispId(0x66)]
        IGRPen LinePen { [DispId(0x66)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// FillColor and FillStyle mirror the BackColor/BackStyle pair: same uint color
        /// representation and the same GRBackStyle enum. They are settable separately from the
        /// background.
        /// </summary>
        [ComAliasName("stdole.OLE_COLOR"), DispId(0x67)]
        uint FillColor { [DispId(0x67)][return: ComAliasName("stdole.OLE_COLOR")] get; [DispId(0x67)][param: In, ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(0x68), ComAliasName("gregn6Lib.GRBackStyle")]
        GRBackStyle FillStyle { [DispId(0x68)][return: ComAliasName("gregn6Lib.GRBackStyle")] get; [DispId(0x68)][param: In, ComAliasName("gregn6Lib.GRBackStyle")] set; }

        /// <summary>
        /// LineType is a separate GRLineType enum from the GRShapeType above, each with its own
        /// DispId and setter.
        /// </summary>
        [ComAliasName("gregn6Lib.GRLineType"), DispId(110)]
        GRLineType LineType { [DispId(110)][return: ComAliasName("gregn6Lib.GRLineType")] get; [DispId(110)][param: In, ComAliasName("gregn6Lib.GRLineType")] set; }

        /// <summary>
        /// CornerDx and CornerDy are separate int properties, so the horizontal and vertical corner
        /// values can be set to different numbers.
        /// </summary>
        [DispId(120)]
        int CornerDx { [DispId(120)] get; [DispId(120)][param: In] set; }

        [DispId(0x79)]
        int CornerDy { [DispId(0x79)] get; [DispId(0x79)][param: In] set; }
    }
}
