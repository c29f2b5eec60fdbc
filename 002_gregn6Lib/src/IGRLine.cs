/*
 * Declares a COM interface for a line control, used from .NET through runtime-callable wrappers.
 * Each member is an extern call (InternalCall) that the runtime forwards to the native object. A
 * member is reached either through its vtable slot or through IDispatch by its DispId. Members
 * shared with IGRControl are declared again here because a ComImport interface's vtable is built
 * only from its own members, in declaration order. The line-specific members come last, from
 * DispId 90 on.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace gregn6Lib
{
    /// <summary>
    /// FDual exposes the members both as vtable slots and through IDispatch, and FDispatchable
    /// marks the interface as Automation-compatible. ComImport with this Guid makes the runtime
    /// query the native object for that exact interface ID. If the GUID changes, or members are
    /// added, removed or reordered, calls land in the wrong vtable slot or the cast fails.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [ComImport]
    [Guid("C4ACA069-B92C-401A-B175-354E00D538D9")]
    public interface IGRLine : IGRControl
    {
        /// <summary>
        /// Both accessors share DispId 1002, so late-bound callers reach get and set through the
        /// same dispatch ID. The string crosses the boundary as a BSTR in both directions.
        /// </summary>
        [DispId(1002)]
        string Tag { [MethodImpl(MethodImplOptions.InternalCall)][DispId(1002)][return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(1002)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// The argument is marshaled as an IDispatch pointer, so any object passed in must be
        /// exposable to COM through IDispatch. Otherwise marshaling fails before the native call
        /// runs.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1003)]
        void Assign([In][MarshalAs(UnmanagedType.IDispatch)] object Object);

        /// <summary>
        /// FHidden only hides this member from type-library browsers. It still occupies its vtable
        /// slot and can be called, so it must stay in place even if nothing here uses it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1000)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjSave();

        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [DispId(1001)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void _ObjLoad();

        /// <summary>
        /// Read-only, and the value comes back as the GRControlType enum. ComAliasName only records
        /// the type-library alias and does not change marshaling.
        /// </summary>
        [DispId(1)]
        [ComAliasName("gregn6Lib.GRControlType")]
        GRControlType ControlType { [MethodImpl(MethodImplOptions.InternalCall)][DispId(1)][return: ComAliasName("gregn6Lib.GRControlType")] get; }

        [DispId(2)]
        IGRFont Font { [MethodImpl(MethodImplOptions.InternalCall)][DispId(2)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Parent is marshaled as a bare IUnknown and surfaces as object. Callers must cast or
        /// query it for a specific interface before using any members.
        /// </summary>
        [DispId(3)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall)][DispId(3)][return: MarshalAs(UnmanagedType.IUnknown)] get; }

        [DispId(4)]
        string Name { [MethodImpl(MethodImplOptions.InternalCall)][DispId(4)][return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(4)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// OLE_COLOR travels as a 32-bit unsigned value, so colors are exchanged as raw uint values
        /// rather than System.Drawing.Color. The same holds for ForeColor and BorderColor.
        /// </summary>
        [DispId(5)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BackColor { [MethodImpl(MethodImplOptions.InternalCall)][DispId(5)][return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(5)][param: In][param: ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(6)]
        [ComAliasName("gregn6Lib.GRBackStyle")]
        GRBackStyle BackStyle { [MethodImpl(MethodImplOptions.InternalCall)][DispId(6)][return: ComAliasName("gregn6Lib.GRBackStyle")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(6)][param: In][param: ComAliasName("gregn6Lib.GRBackStyle")] set; }

        [DispId(7)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor { [MethodImpl(MethodImplOptions.InternalCall)][DispId(7)][return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(7)][param: In][param: ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(8)]
        IGRBorder Border { [MethodImpl(MethodImplOptions.InternalCall)][DispId(8)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// The setter is declared before the getter here and in several other properties. Because
        /// accessor order fixes slot order in the vtable, the order must be kept as written. Left,
        /// Top, Width and Height are doubles, while the Padding properties below are int.
        /// </summary>
        [DispId(15)]
        double Left { [MethodImpl(MethodImplOptions.InternalCall)][DispId(15)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(15)]get; }

        [DispId(16)]
        double Top { [MethodImpl(MethodImplOptions.InternalCall)][DispId(16)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(16)]get; }

        [DispId(17)]
        double Width { [MethodImpl(MethodImplOptions.InternalCall)][DispId(17)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(17)]get; }

        [DispId(18)]
        double Height { [MethodImpl(MethodImplOptions.InternalCall)][DispId(18)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(18)]get; }

        /// <summary>
        /// The four padding values are plain int with no range checks on the managed side. Any
        /// value is passed straight to the native object.
        /// </summary>
        [DispId(20)]
        int PaddingLeft { [MethodImpl(MethodImplOptions.InternalCall)][DispId(20)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(20)]get; }

        [DispId(21)]
        int PaddingRight { [MethodImpl(MethodImplOptions.InternalCall)][DispId(21)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(21)]get; }

        [DispId(22)]
        int PaddingTop { [MethodImpl(MethodImplOptions.InternalCall)][DispId(22)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(22)]get; }

        [DispId(23)]
        int PaddingBottom { [MethodImpl(MethodImplOptions.InternalCall)][DispId(23)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(23)]get; }

        [DispId(25)]
        [ComAliasName("gregn6Lib.GRAnchorStyles")]
        GRAnchorStyles Anchor { [MethodImpl(MethodImplOptions.InternalCall)][DispId(25)][return: ComAliasName("gregn6Lib.GRAnchorStyles")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(25)][param: In][param: ComAliasName("gregn6Lib.GRAnchorStyles")] set; }

        [DispId(26)]
        [ComAliasName("gregn6Lib.GRDockStyle")]
        GRDockStyle Dock { [MethodImpl(MethodImplOptions.InternalCall)][DispId(26)][return: ComAliasName("gregn6Lib.GRDockStyle")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(26)][param: In][param: ComAliasName("gregn6Lib.GRDockStyle")] set; }

        [DispId(27)]
        [ComAliasName("gregn6Lib.GRCenterStyle")]
        GRCenterStyle Center { [MethodImpl(MethodImplOptions.InternalCall)][DispId(27)][return: ComAliasName("gregn6Lib.GRCenterStyle")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(27)][param: In][param: ComAliasName("gregn6Lib.GRCenterStyle")] set; }

        [DispId(28)]
        string AlignColumn { [MethodImpl(MethodImplOptions.InternalCall)][DispId(28)][return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(28)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(29)]
        string AlignColumnEx { [MethodImpl(MethodImplOptions.InternalCall)][DispId(29)][return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(29)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(30)]
        [ComAliasName("gregn6Lib.GRAlignColumnStyle")]
        GRAlignColumnStyle AlignColumnSide { [MethodImpl(MethodImplOptions.InternalCall)][DispId(30)][return: ComAliasName("gregn6Lib.GRAlignColumnStyle")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(30)][param: In][param: ComAliasName("gregn6Lib.GRAlignColumnStyle")] set; }

        [DispId(31)]
        bool Locked { [MethodImpl(MethodImplOptions.InternalCall)][DispId(31)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(31)]get; }

        [DispId(32)]
        [ComAliasName("gregn6Lib.GRShiftMode")]
        GRShiftMode ShiftMode { [MethodImpl(MethodImplOptions.InternalCall)][DispId(32)][return: ComAliasName("gregn6Lib.GRShiftMode")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(32)][param: In][param: ComAliasName("gregn6Lib.GRShiftMode")] set; }

        [DispId(35)]
        [ComAliasName("gregn6Lib.GRPrintType")]
        GRPrintType PrintType { [MethodImpl(MethodImplOptions.InternalCall)][DispId(35)][return: ComAliasName("gregn6Lib.GRPrintType")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(35)][param: In][param: ComAliasName("gregn6Lib.GRPrintType")] set; }

        [DispId(36)]
        bool Visible { [MethodImpl(MethodImplOptions.InternalCall)][DispId(36)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(36)]get; }

        [DispId(37)]
        [ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor Cursor { [MethodImpl(MethodImplOptions.InternalCall)][DispId(37)][return: ComAliasName("gregn6Lib.GRDisplayCursor")] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(37)][param: In][param: ComAliasName("gregn6Lib.GRDisplayCursor")] set; }

        [DispId(38)]
        bool CustomDraw { [MethodImpl(MethodImplOptions.InternalCall)][DispId(38)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(38)]get; }

        [DispId(40)]
        string HyperlinkText { [MethodImpl(MethodImplOptions.InternalCall)][DispId(40)][return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(40)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(45)]
        string CustomDrawScript { [MethodImpl(MethodImplOptions.InternalCall)][DispId(45)][return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(45)][param: In][param: MarshalAs(UnmanagedType.BStr)] set; }

        /// <summary>
        /// The As* getters each return a different interface type, marshaled as an interface
        /// pointer. The declared return type fixes which interface the wrapper hands back, so
        /// changing a type here changes which cast the runtime performs on the result.
        /// </summary>
        [DispId(50)]
        IGRTextBox AsTextBox { [MethodImpl(MethodImplOptions.InternalCall)][DispId(50)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(51)]
        IGRChart AsChart { [MethodImpl(MethodImplOptions.InternalCall)][DispId(51)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(52)]
        IGRStaticBox AsStaticBox { [MethodImpl(MethodImplOptions.InternalCall)][DispId(52)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(53)]
        IGRShapeBox AsShapeBox { [MethodImpl(MethodImplOptions.InternalCall)][DispId(53)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(54)]
        IGRSystemVarBox AsSystemVarBox { [MethodImpl(MethodImplOptions.InternalCall)][DispId(54)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(55)]
        IGRFieldBox AsFieldBox { [MethodImpl(MethodImplOptions.InternalCall)][DispId(55)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(56)]
        IGRSummaryBox AsSummaryBox { [MethodImpl(MethodImplOptions.InternalCall)][DispId(56)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(57)]
        IGRPictureBox AsPictureBox { [MethodImpl(MethodImplOptions.InternalCall)][DispId(57)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(58)]
        IGRRichTextBox AsRichTextBox { [MethodImpl(MethodImplOptions.InternalCall)][DispId(58)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(59)]
        IGRMemoBox AsMemoBox { [MethodImpl(MethodImplOptions.InternalCall)][DispId(59)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(60)]
        IGRSubReport AsSubReport { [MethodImpl(MethodImplOptions.InternalCall)][DispId(60)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// AsLine returns this same interface type, so code holding an IGRControl-shaped reference
        /// can obtain an IGRLine through it.
        /// </summary>
        [DispId(61)]
        IGRLine AsLine { [MethodImpl(MethodImplOptions.InternalCall)][DispId(61)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(62)]
        IGRBarcode AsBarcode { [MethodImpl(MethodImplOptions.InternalCall)][DispId(62)][return: MarshalAs(UnmanagedType.Interface)] get; }

        [DispId(63)]
        IGRFreeGrid AsFreeGrid { [MethodImpl(MethodImplOptions.InternalCall)][DispId(63)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// The last two parameters are named Right and Bottom, not Width and Height like the
        /// properties above. The values are passed through unchanged as four doubles, in the
        /// declared order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(70)]
        void SetBounds([In] double Left, [In] double Top, [In] double Right, [In] double Bottom);

        [DispId(71)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void BringToFront();

        [DispId(72)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void SendToBack();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(73)]
        void LoadCursorFile([In][MarshalAs(UnmanagedType.BStr)] string PathFile);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(74)]
        void DrawDefault();

        /// <summary>
        /// The leading-underscore members from DispId 80 to 84 carry FHidden on the accessor or
        /// method. They stay out of browsers but keep their slots, which later members depend on.
        /// </summary>
        [DispId(80)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint _RealViewBackColor { [MethodImpl(MethodImplOptions.InternalCall)][DispId(80)][TypeLibFunc(TypeLibFuncFlags.FHidden)][return: ComAliasName("stdole.OLE_COLOR")] get; }

        /// <summary>
        /// OLE_HANDLE is marshaled as a 32-bit int. A handle returned here therefore arrives as an
        /// int, not an IntPtr.
        /// </summary>
        [DispId(81)]
        [ComAliasName("stdole.OLE_HANDLE")]
        int _CursorHandle { [MethodImpl(MethodImplOptions.InternalCall)][TypeLibFunc(TypeLibFuncFlags.FHidden)][DispId(81)][return: ComAliasName("stdole.OLE_HANDLE")] get; }

        [ComAliasName("stdole.OLE_HANDLE")]
        [DispId(82)]
        int _ControlHandle { [MethodImpl(MethodImplOptions.InternalCall)][DispId(82)][TypeLibFunc(TypeLibFuncFlags.FHidden)][return: ComAliasName("stdole.OLE_HANDLE")] get; }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(83)]
        void _HasCustomDrawScript();

        /// <summary>
        /// Both arguments are OLE_HANDLE values typed as int, so a caller holding IntPtr handles
        /// must narrow them to 32 bits before the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(84)]
        void _Draw([In][ComAliasName("stdole.OLE_HANDLE")] int pDrawDevice, [In][ComAliasName("stdole.OLE_HANDLE")] int pDrawRect);

        /// <summary>
        /// BorderWidth, BorderColor and BorderStyles occupy DispIds 90 to 92, after the hidden
        /// members. They declare the getter before the setter, unlike the geometry properties
        /// above.
        /// </summary>
        [DispId(90)]
        double BorderWidth { [MethodImpl(MethodImplOptions.InternalCall)][DispId(90)]get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(90)][param: In] set; }

        [DispId(91)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint BorderColor { [MethodImpl(MethodImplOptions.InternalCall)][DispId(91)][return: ComAliasName("stdole.OLE_COLOR")]get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(91)][param: In][param: ComAliasName("stdole.OLE_COLOR")] set; }

        [DispId(92)]
        [ComAliasName("gregn6Lib.GRBorderStyles")]
        GRBorderStyles BorderStyles { [MethodImpl(MethodImplOptions.InternalCall)][DispId(92)][return: ComAliasName("gregn6Lib.GRBorderStyles")]get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(92)][param: In][param: ComAliasName("gregn6Lib.GRBorderStyles")] set; }

        /// <summary>
        /// LinePen is read-only. It hands back an IGRPen interface pointer rather than accepting
        /// one, so pen settings are changed through the returned object.
        /// </summary>
        [DispId(101)]
        IGRPen LinePen { [MethodImpl(MethodImplOptions.InternalCall)][DispId(101)][return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// X1 and Y1 (DispIds 104 and 105) list the setter first, while X2 and Y2 (106 and 107)
        /// list the getter first. Each order is part of the vtable layout and must be kept.
        /// </summary>
        [DispId(104)]
        double X1 { [MethodImpl(MethodImplOptions.InternalCall)][DispId(104)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(104)]get; }

        [DispId(105)]
        double Y1 { [MethodImpl(MethodImplOptions.InternalCall)][DispId(105)][param: In] set; [MethodImpl(MethodImplOptions.InternalCall)][DispId(105)]get; }

        /// <summary>
        /// These are the final slots of the interface. Any new member would have to be appended
        /// after this point to leave the existing slot positions unchanged.
        /// </summary>
        [DispId(106)]
        double X2 { [MethodImpl(MethodImplOptions.InternalCall)][DispId(106)]get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(106)][param: In] set; }

        [DispId(107)]
        double Y2 { [MethodImpl(MethodImplOptions.InternalCall)][DispId(107)]get; [MethodImpl(MethodImplOptions.InternalCall)][DispId(107)][param: In] set; }
    }
}
