/*
 * Declares the outgoing event dispinterface of a display viewer. A sink implements these methods,
 * and the source calls them through IDispatch by DispId. Each DispId, not the method name or its
 * position, binds a call to its handler, so an id must not change. Sender objects arrive as
 * interface pointers, while indices, codes and coordinates arrive as plain ints. No method returns
 * a value to the source.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// InterfaceType 2 is ComInterfaceType.InterfaceIsIDispatch, so this is a pure dispinterface,
    /// and TypeLibType 0x1000 is TypeLibTypeFlags.FDispatchable. The Guid is how COM identifies
    /// this event interface, so it must match the registered type exactly.
    /// </summary>
    [ComImport, Guid("2564DCE8-FEDB-4EB6-B7F9-5026F7F1041E"), InterfaceType((short) 2), TypeLibType(0x1000)]
    public interface _IGRDisplayViewerEvents
    {
        /// <summary>
        /// DispId 15 is the highest of the positive ids 1 to 15 that this viewer uses for its own
        /// events.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(15)]
        void BatchFetchRecord();
        /// <summary>
        /// The negative DispIds -600 to -607 are the standard OLE stock event ids for Click,
        /// DblClick, KeyDown, KeyPress, KeyUp, MouseDown, MouseMove and MouseUp.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-600)]
        void Click();
        /// <summary>
        /// The four chart events share this signature: the IGRChart sender plus series and group
        /// indices. Only their DispIds, 11 to 14, tell them apart.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(13)]
        void ChartClickLegend([In, MarshalAs(UnmanagedType.Interface)] IGRChart pSender, [In] int SeriesIndex, [In] int GroupIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(11)]
        void ChartClickSeries([In, MarshalAs(UnmanagedType.Interface)] IGRChart pSender, [In] int SeriesIndex, [In] int GroupIndex);
        [DispId(14)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ChartDblClickLegend([In, MarshalAs(UnmanagedType.Interface)] IGRChart pSender, [In] int SeriesIndex, [In] int GroupIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(12)]
        void ChartDblClickSeries([In, MarshalAs(UnmanagedType.Interface)] IGRChart pSender, [In] int SeriesIndex, [In] int GroupIndex);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void ControlClick([MarshalAs(UnmanagedType.Interface), In] IGRControl pSender);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(2)]
        void ControlDblClick([MarshalAs(UnmanagedType.Interface), In] IGRControl pSender);
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CloseButtonClick();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(9)]
        void ColumnLayoutChange();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(5)]
        void ContentCellClick([MarshalAs(UnmanagedType.Interface), In] IGRColumnContentCell pSender);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(6)]
        void ContentCellDblClick([MarshalAs(UnmanagedType.Interface), In] IGRColumnContentCell pSender);
        /// <summary>
        /// BtnID arrives as a plain int. The print viewer's CustomButtonClick uses the same DispId
        /// 30.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(30)]
        void CustomButtonClick([In] int BtnID);
        [DispId(-601)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DblClick();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-602)]
        void KeyDown([In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int Key);
        /// <summary>
        /// Key is a signed byte, so a code above 127 arrives negative; for example, 0xE9 (233)
        /// arrives as -23.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-603)]
        void KeyPress([In] sbyte Key);
        [DispId(-604)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyUp([In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int Key);
        /// <summary>
        /// The Button and Shift arguments arrive as the library's enums through the ComAliasName
        /// mapping, and xPos and yPos arrive as plain ints.
        /// </summary>
        [DispId(-605)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseDown([In, ComAliasName("gregn6Lib.GRMouseButton")] GRMouseButton Button, [In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int xPos, [In] int yPos);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-606)]
        void MouseMove([In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int xPos, [In] int yPos);
        [DispId(-607)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseUp([In, ComAliasName("gregn6Lib.GRMouseButton")] GRMouseButton Button, [In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int xPos, [In] int yPos);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(3)]
        void SectionClick([MarshalAs(UnmanagedType.Interface), In] IGRSection pSender);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(4)]
        void SectionDblClick([MarshalAs(UnmanagedType.Interface), In] IGRSection pSender);
        /// <summary>
        /// Only the previous row and column are passed; the new position is not among the
        /// arguments.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(10)]
        void SelectionCellChange([In] int OldRow, [In] int OldCol);
        /// <summary>
        /// 0x16 is DispId 22, the same id as the print viewer's StatusChange.
        /// </summary>
        [DispId(0x16)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StatusChange();
        [DispId(7)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void TitleCellClick([MarshalAs(UnmanagedType.Interface), In] IGRColumnTitleCell pSender);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(8)]
        void TitleCellDblClick([MarshalAs(UnmanagedType.Interface), In] IGRColumnTitleCell pSender);
        /// <summary>
        /// 0x1f is DispId 31. This event is typed with GRToolControlType2, whereas the print
        /// viewer's event uses GRToolControlType.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x1f)]
        void ToolbarCommandClick([In, ComAliasName("gregn6Lib.GRToolControlType2")] GRToolControlType2 ControlType);
    }
}
