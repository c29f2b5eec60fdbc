/*
 * Describes the events the designer raises: a dispatch-only source interface that GRDesignerClass
 * names in ComSourceInterfaces. Each event is identified by its DispId from 1 to 9.
 */
namespace grdes6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    /// <summary>
    /// Because the interface is InterfaceIsIDispatch, calls arrive through IDispatch::Invoke, so
    /// DispIds and not declaration order must match the native side. TypeLibType 0x1000 is
    /// FDispatchable.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("B89F92F4-5E58-413E-8E73-4A0B28B9E9BF"), TypeLibType((short) 0x1000)]
    public interface _IGRDesignerEvents
    {
        /// <summary>
        /// PreserveSig keeps these signatures exactly as written, so no HRESULT is translated into
        /// an exception.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void LayoutPanelContextMenu();
        [DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void InspectorContextMenu();
        [DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ExplorerContextMenu();
        [DispId(4), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void InspectorChange();
        [DispId(5), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DataChange();
        [DispId(6), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OpenReport();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(7)]
        void SaveReport();
        /// <summary>
        /// Carries the same GRDesignerAction type that DoAction and IsActionEnabled take.
        /// </summary>
        [DispId(8), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeDoAction([In, ComAliasName("grdes6Lib.GRDesignerAction")] GRDesignerAction Action);
        /// <summary>
        /// Receives the report as an IDispatch object, marshalled the same way as the argument of
        /// IGRDesigner's _Fire_SubReportRequestData.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(9)]
        void RequestData([In, MarshalAs(UnmanagedType.IDispatch)] object Report);
    }
}
