/*
 * Declares the COM-imported page-header interface, which is derived from IGRSection and has the
 * same members and DispIds as IGRPageFooter but its own GUID. The runtime forwards each call to
 * the COM object, either through the vtable in declaration order or through IDispatch by DispId.
 * The repeated base members come first, so the header's slot layout begins the same way as the
 * other section interfaces shown here.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType((short) 0x10c0), Guid("7FC1D3A0-693F-486E-BDF3-02E98F50F9F3")]
    public interface IGRPageHeader : IGRSection
    {
        /// <summary>
        /// The tag, save, load and assign members sit in the 1000–1003 DispId range, so they cannot
        /// clash with the section properties numbered 1 to 30.
        /// </summary>
        [DispId(1002)]
        string Tag { [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3eb)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        /// <summary>
        /// 0x3e8 and 0x3e9 are 1000 and 1001 written in hex, matching the decimal DispId(1000) used
        /// in the footer interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x40), DispId(0x3e8)]
        void _ObjSave();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9), TypeLibFunc((short) 0x40)]
        void _ObjLoad();

        [ComAliasName("gregn6Lib.GRSectionType"), DispId(1)]
        GRSectionType SectionType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: ComAliasName("gregn6Lib.GRSectionType")] get; }
        /// <summary>
        /// Parent is returned as an untyped IUnknown; a cast on the result performs a
        /// QueryInterface and throws InvalidCastException if the object does not support the
        /// requested interface.
        /// </summary>
        [DispId(2)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.IUnknown)] get; }
        [DispId(3)]
        IGRFont Font { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(4)]
        IGRControls Controls { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(5)]
        string Name { [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// Height is a plain double, with no unit conversion applied on the .NET side; the value
        /// passes through unchanged.
        /// </summary>
        [DispId(6)]
        double Height { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] [param: In] set; }
        [DispId(7)]
        bool CanGrow { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] [param: In] set; }
        [DispId(8)]
        bool CanShrink { [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] [param: In] set; }
        /// <summary>
        /// The OLE_COLOR alias is metadata only, and the property still carries a 32-bit unsigned
        /// integer in both directions.
        /// </summary>
        [DispId(9), ComAliasName("stdole.OLE_COLOR")]
        uint BackColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] [return: ComAliasName("stdole.OLE_COLOR")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] [param: In, ComAliasName("stdole.OLE_COLOR")] set; }
        [DispId(10)]
        bool Visible { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [param: In] set; }
        [DispId(11)]
        bool KeepTogether { [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] [param: In] set; }
        [DispId(12)]
        string BookmarkText { [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// FormatScript travels as a BSTR, so a .NET null string is passed as a null BSTR.
        /// </summary>
        [DispId(20)]
        string FormatScript { [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// This void method has no parameters and no return value, so a .NET caller sees only
        /// whether it throws.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
        void _HasSectionFormatScript();
    }
}
