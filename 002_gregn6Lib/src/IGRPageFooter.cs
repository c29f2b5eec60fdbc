/*
 * Describes a COM-imported page-footer interface derived from IGRSection, whose members all run
 * inside the COM object. Early-bound calls reach them through vtable slots in declaration order,
 * and late-bound calls reach them by DispId. Tag, Assign, _ObjSave and _ObjLoad are repeated ahead
 * of the section members, because .NET interop needs inherited COM members restated for the slot
 * layout to line up.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("AACDAA8B-5EBB-4CC7-BCB9-C300FE7184A5"), TypeLibType((short) 0x10c0)]
    public interface IGRPageFooter : IGRSection
    {
        /// <summary>
        /// Tag uses DispId 1002, which puts it in a block with _ObjSave (1000), _ObjLoad (1001) and
        /// Assign (0x3eb = 1003), apart from the section's own ids that start at 1.
        /// </summary>
        [DispId(1002)]
        string Tag { [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3eb)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        /// <summary>
        /// DispId(1000) is the same id that IGRObject writes as 0x3e8, so late-bound calls to
        /// _ObjSave land on the same member.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x40), DispId(1000)]
        void _ObjSave();
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x40), DispId(0x3e9)]
        void _ObjLoad();

        [ComAliasName("gregn6Lib.GRSectionType"), DispId(1)]
        GRSectionType SectionType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: ComAliasName("gregn6Lib.GRSectionType")] get; }
        /// <summary>
        /// Parent comes back as a raw IUnknown wrapped in object, so callers must cast it to the
        /// interface they expect, and a failed cast throws InvalidCastException.
        /// </summary>
        [DispId(2)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.IUnknown)] get; }
        /// <summary>
        /// Font and Controls are get-only interface pointers, so a caller changes them by working
        /// on the returned objects rather than by replacing them.
        /// </summary>
        [DispId(3)]
        IGRFont Font { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(4)]
        IGRControls Controls { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(5)]
        string Name { [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(6)]
        double Height { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [param: In] set; }
        [DispId(7)]
        bool CanGrow { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] [param: In] set; }
        [DispId(8)]
        bool CanShrink { [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] [param: In] set; }
        /// <summary>
        /// BackColor crosses the boundary as a 32-bit unsigned OLE_COLOR value; ComAliasName only
        /// records the type-library name and does not change marshaling.
        /// </summary>
        [DispId(9), ComAliasName("stdole.OLE_COLOR")]
        uint BackColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }
        [DispId(10)]
        bool Visible { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [param: In] set; }
        [DispId(11)]
        bool KeepTogether { [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] [param: In] set; }
        [DispId(12)]
        string BookmarkText { [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(20)]
        string FormatScript { [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// Removing or reordering members, this last one included, would shift the vtable slots
        /// that early-bound callers depend on.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
        void _HasSectionFormatScript();
    }
}
