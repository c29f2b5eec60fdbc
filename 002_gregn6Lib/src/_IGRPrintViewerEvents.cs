/*
 * Declares the outgoing event dispinterface of a print viewer, which a sink receives through
 * IDispatch by DispId. It repeats the display viewer's stock mouse, key and click events, along
 * with its close, custom button, status and toolbar events, under the same ids. It adds events for
 * page clicks, current page changes and ruler clicks. Handler signatures must keep these DispIds
 * and parameter types for calls to bind.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// These are the same dispinterface attributes as the display viewer's events, but with a
    /// separate Guid that COM uses to identify this sink interface.
    /// </summary>
    [ComImport, Guid("A9E920A1-C722-4A81-9FCF-4D5EBFFA21F4"), InterfaceType((short) 2), TypeLibType(0x1000)]
    public interface _IGRPrintViewerEvents
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-600)]
        void Click();
        /// <summary>
        /// Only the new page number is passed, as an int; the page it replaces is not.
        /// </summary>
        [DispId(21)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CurPageChange([In] int NewCurPageNo);
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CustomButtonClick([In] int BtnID);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-601)]
        void DblClick();
        [DispId(-602)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyDown([In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int Key);
        /// <summary>
        /// As in the display viewer, Key is a signed byte; for example, a code of 200 arrives as
        /// -56.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-603)]
        void KeyPress([In] sbyte Key);
        [DispId(-604)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyUp([In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int Key);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-605)]
        void MouseDown([In, ComAliasName("gregn6Lib.GRMouseButton")] GRMouseButton Button, [In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int xPos, [In] int yPos);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-606)]
        void MouseMove([In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int xPos, [In] int yPos);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-607)]
        void MouseUp([In, ComAliasName("gregn6Lib.GRMouseButton")] GRMouseButton Button, [In, ComAliasName("gregn6Lib.GRShiftStates")] GRShiftStates Shift, [In] int xPos, [In] int yPos);
        /// <summary>
        /// PageClick and PageDblClick take no arguments, so a handler gets no page number or
        /// position from them.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(27)]
        void PageClick();
        [DispId(28)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void PageDblClick();
        /// <summary>
        /// 0x17 and 0x18 are DispIds 23 and 24. A single bool, IsHorzRuler, tells the handler which
        /// ruler the event concerns.
        /// </summary>
        [DispId(0x17)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RulerClick([In] bool IsHorzRuler);
        [DispId(0x18)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RulerDblClick([In] bool IsHorzRuler);
        /// <summary>
        /// 0x16 is DispId 22, the same id as the display viewer's StatusChange.
        /// </summary>
        [DispId(0x16)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StatusChange();
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CloseButtonClick();
        /// <summary>
        /// This is DispId 31 again, but it is typed with GRToolControlType rather than the display
        /// viewer's GRToolControlType2, so handlers for the two events are not interchangeable.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(0x1f)]
        void ToolbarCommandClick([In, ComAliasName("gregn6Lib.GRToolControlType")] GRToolControlType ControlType);
    }
}
