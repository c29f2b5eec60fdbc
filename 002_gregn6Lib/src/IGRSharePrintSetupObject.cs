/*
 * Declares the managed view of a COM interface for page and printer setup: margins, paper size and
 * dimensions, orientation, paper name, source, unit and kind, printer name, and three dialog
 * methods that each return a bool. No member has a managed body; each call goes through COM
 * interop to the object that implements the interface.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with this Guid makes a cast of a COM object to this interface query that object
    /// for the interface id, so the Guid must match the type library exactly. Declaration order
    /// sets the vtable slot order for early-bound calls, so reordering or inserting members would
    /// route calls to the wrong slots.
    /// </summary>
    [ComImport, Guid("5BCB27BB-9750-4B28-9384-77801FB0D4EB"), TypeLibType((short) 0x10c0)]
    public interface IGRSharePrintSetupObject
    {
        /// <summary>
        /// The DispId on the property and on each accessor identifies the member for late-bound
        /// IDispatch calls. These ids must match the COM object's type library.
        /// </summary>
        [DispId(11)]
        double LeftMargin { [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] [param: In] set; }

        [DispId(12)]
        double RightMargin { [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] [param: In] set; }

        [DispId(13)]
        double TopMargin { [MethodImpl(MethodImplOptions.InternalCall), DispId(13)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(13)] [param: In] set; }

        [DispId(14)]
        double BottomMargin { [MethodImpl(MethodImplOptions.InternalCall), DispId(14)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(14)] [param: In] set; }

        [DispId(15)]
        double PaperWidth { [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] [param: In] set; }

        [DispId(0x10)]
        double PaperLength { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)] [param: In] set; }

        /// <summary>
        /// ComAliasName keeps the type library's enum name for tools; the enum value itself crosses
        /// the boundary as an integer.
        /// </summary>
        [ComAliasName("gregn6Lib.GRPaperOrientation"), DispId(0x11)]
        GRPaperOrientation PaperOrientation { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)] [return: ComAliasName("gregn6Lib.GRPaperOrientation")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)] [param: In, ComAliasName("gregn6Lib.GRPaperOrientation")] set; }

        [DispId(0x12)]
        int PaperSize { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x12)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x12)] [param: In] set; }

        /// <summary>
        /// MarshalAs BStr converts between .NET strings and COM BSTRs for both the getter's return
        /// value and the setter's argument.
        /// </summary>
        [DispId(0x13)]
        string PaperName { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x13)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x13)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(20)]
        string PrinterName { [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }

        [DispId(0x15), ComAliasName("gregn6Lib.GRPaperSourceKind")]
        GRPaperSourceKind PaperSource { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)] [return: ComAliasName("gregn6Lib.GRPaperSourceKind")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)] [param: In, ComAliasName("gregn6Lib.GRPaperSourceKind")] set; }

        [DispId(0x16), ComAliasName("gregn6Lib.GRUnit")]
        GRUnit Unit { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x16)] [return: ComAliasName("gregn6Lib.GRUnit")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x16)] [param: In, ComAliasName("gregn6Lib.GRUnit")] set; }

        [ComAliasName("gregn6Lib.GRPaperKind"), DispId(0x17)]
        GRPaperKind PaperKind { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)] [return: ComAliasName("gregn6Lib.GRPaperKind")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)] [param: In, ComAliasName("gregn6Lib.GRPaperKind")] set; }

        /// <summary>
        /// The dialog methods use their own DispId range starting at 0x33, separate from the
        /// properties' ids.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x33)]
        bool PrintDialog();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x34)]
        bool PrinterSetupDialog();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x35)]
        bool PageSetupDialog();
    }
}
