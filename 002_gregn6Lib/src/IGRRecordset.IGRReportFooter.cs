/*
 * Declares two COM interfaces through which managed code drives a native report engine's record
 * set and report footer objects. They have no method bodies, so every call goes through the
 * runtime's COM wrapper to the native object. Strings cross as BSTRs and object results as
 * interface pointers. Each member carries a DispId for late-bound callers. Because the interfaces
 * are dual, early-bound calls use vtable slots taken from declaration order, so members must not
 * be reordered, inserted or removed.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// The GUID is the interface ID the runtime asks the native object for with QueryInterface, so
    /// changing it makes the cast from the COM object fail. FDual allows both vtable and IDispatch
    /// calls, and FNonExtensible says the interface gains no members at run time.
    /// </summary>
    [ComImport, Guid("93CD76F7-5439-437F-8FA5-A650F2CA773C"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IGRRecordset : IGRObject
    {
        /// <summary>
        /// Tag, Assign, _ObjSave and _ObjLoad open both interfaces in this file with the same
        /// DispIds: 1002, 0x3eb = 1003, 0x3e8 = 1000 and 0x3e9 = 1001. A ComImport interface gets
        /// no vtable slots from an interface it extends, so any member reached early-bound must be
        /// declared here, in slot order.
        /// </summary>
        [DispId(1002)]
        string Tag { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] set; }
        /// <summary>
        /// The argument is marshaled as an IDispatch pointer, so whatever is passed must be
        /// exposable to COM through IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3eb)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        /// <summary>
        /// FHidden only hides _ObjSave and _ObjLoad from type-library browsers. They still occupy
        /// vtable slots, so they must stay in place even if managed code never calls them.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjSave();
        [DispId(0x3e9), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjLoad();
        /// <summary>
        /// The getter returns a COM interface pointer wrapped by the runtime, and there is no
        /// setter. Within this interface, fields are added and cleared through AddField and
        /// RemoveAllFields.
        /// </summary>
        [DispId(1)]
        IGRFields Fields { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(2)]
        int RecordCount { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] get; }
        [DispId(3)]
        int RecordNo { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] get; }
        [DispId(5)]
        string ConnectionString { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] set; }
        [DispId(6)]
        string QuerySQL { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] set; }
        [DispId(7)]
        bool SkipQuery { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] set; }
        [DispId(8)]
        string XmlTableName { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] set; }
        [DispId(9)]
        string SortFields { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] set; }
        [DispId(10)]
        bool SortAsc { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] set; }
        [DispId(11)]
        bool SortCaseSensitive { [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] set; }
        [DispId(12)]
        bool Editable { [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] set; }
        /// <summary>
        /// The four script properties store and return plain BSTR text. This declaration does no
        /// parsing, so any check of the script happens inside the native object.
        /// </summary>
        [DispId(20)]
        string FetchRecordScript { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] set; }
        [DispId(0x15)]
        string BeforePostRecordScript { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x15)] set; }
        [DispId(0x16)]
        string ProcessRecordScript { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x16)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x16)] set; }
        [DispId(0x17)]
        string PageProcessRecordScript { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x17)] set; }
        /// <summary>
        /// DispIds mix hex and decimal: 0x19 is 25, 0x1a is 26, Append below is 30 and Edit is 0x1f
        /// = 31. Late-bound callers match these numbers, so changing one breaks IDispatch calls
        /// even though early-bound vtable calls still work.
        /// </summary>
        [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRField FieldByName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        [DispId(0x1a), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRField FieldByDBName([In, MarshalAs(UnmanagedType.BStr)] string Name);
        [DispId(30), MethodImpl(MethodImplOptions.InternalCall)]
        void Append();
        [DispId(0x1f), MethodImpl(MethodImplOptions.InternalCall)]
        void Edit();
        [DispId(0x20), MethodImpl(MethodImplOptions.InternalCall)]
        void Cancel();
        [DispId(0x21), MethodImpl(MethodImplOptions.InternalCall)]
        void Post();
        [DispId(0x22), MethodImpl(MethodImplOptions.InternalCall)]
        void First();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x23)]
        void Next();
        [DispId(0x24), MethodImpl(MethodImplOptions.InternalCall)]
        void Prior();
        [DispId(0x25), MethodImpl(MethodImplOptions.InternalCall)]
        void Last();
        [DispId(0x26), MethodImpl(MethodImplOptions.InternalCall)]
        void MoveBy([In] int Delta);
        /// <summary>
        /// A bool result on a COM interface is marshaled by default as a VARIANT_BOOL, where true
        /// arrives as -1 and false as 0. The wrapper converts it back to a managed bool.
        /// </summary>
        [DispId(0x27), MethodImpl(MethodImplOptions.InternalCall)]
        bool Bof();
        [DispId(40), MethodImpl(MethodImplOptions.InternalCall)]
        bool Eof();
        [DispId(0x29), MethodImpl(MethodImplOptions.InternalCall)]
        void MoveTo([In] int RecordNo);
        [DispId(0x2b), MethodImpl(MethodImplOptions.InternalCall)]
        void Empty();
        /// <summary>
        /// The field type crosses as the integer value of the GRFieldType enum. The result is
        /// marshaled as an interface pointer and wrapped as IGRField.
        /// </summary>
        [DispId(0x2c), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRField AddField([In, MarshalAs(UnmanagedType.BStr)] string Name, [In, ComAliasName("gregn6Lib.GRFieldType")] GRFieldType FieldType);
        [DispId(0x2d), MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveAllFields();
        /// <summary>
        /// Resort, LoadData and LoadDataFromXML report their outcome as a bool return, so callers
        /// should check that value.
        /// </summary>
        [DispId(0x2e), MethodImpl(MethodImplOptions.InternalCall)]
        bool Resort([In, MarshalAs(UnmanagedType.BStr)] string Fields, [In] bool Ascending, [In] bool CaseSensitive);
        [DispId(0x2f), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string SaveDataToXML();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x30)]
        bool LoadData([In, MarshalAs(UnmanagedType.BStr)] string File);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x31)]
        bool LoadDataFromXML([In, MarshalAs(UnmanagedType.BStr)] string XMLText);
    }

    /// <summary>
    /// The footer has its own GUID, so its wrapper is obtained by a separate QueryInterface. As
    /// with the record set, the member list below fixes the vtable layout.
    /// </summary>
    [ComImport, TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable), Guid("B2CC2C43-CF42-4E38-BDBB-5C04DF11793F")]
    public interface IGRReportFooter : IGRReportSection
    {
        [DispId(1002)]
        string Tag { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] set; }
        [DispId(0x3eb), MethodImpl(MethodImplOptions.InternalCall)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjSave();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void _ObjLoad();
        /// <summary>
        /// SectionType has only a getter. ComAliasName ties the enum to its type-library alias, so
        /// tools can map it back to GRSectionType.
        /// </summary>
        [DispId(1), ComAliasName("gregn6Lib.GRSectionType")]
        GRSectionType SectionType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: ComAliasName("gregn6Lib.GRSectionType")] get; }
        /// <summary>
        /// Parent is marshaled as a bare IUnknown, so the caller gets an untyped object and must
        /// cast it to a concrete interface. That cast triggers a QueryInterface, which throws
        /// InvalidCastException if the native object does not support the interface.
        /// </summary>
        [DispId(2)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.IUnknown)] get; }
        [DispId(3)]
        IGRFont Font { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(4)]
        IGRControls Controls { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(5)]
        string Name { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(5)] set; }
        [DispId(6)]
        double Height { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] set; }
        [DispId(7)]
        bool CanGrow { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] set; }
        [DispId(8)]
        bool CanShrink { [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] set; }
        /// <summary>
        /// OLE_COLOR is carried as a 32-bit unsigned value. For a plain RGB color the low byte is
        /// red, then green, then blue, so pure red is 0x000000FF.
        /// </summary>
        [DispId(9), ComAliasName("stdole.OLE_COLOR")]
        uint BackColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] [return: ComAliasName("stdole.OLE_COLOR")] get; [param: In, ComAliasName("stdole.OLE_COLOR")] [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] set; }
        [DispId(10)]
        bool Visible { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] set; }
        [DispId(11)]
        bool KeepTogether { [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] set; }
        [DispId(12)]
        string BookmarkText { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] set; }
        [DispId(20)]
        string FormatScript { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] get; [param: In, MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] set; }
        /// <summary>
        /// This member shares the leading underscore of _ObjSave and _ObjLoad but is not marked
        /// hidden. It takes no arguments and returns nothing.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
        void _HasSectionFormatScript();
        [DispId(0x33), ComAliasName("gregn6Lib.GRNewPageStyle")]
        GRNewPageStyle NewPage { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x33)] [return: ComAliasName("gregn6Lib.GRNewPageStyle")] get; [param: In, ComAliasName("gregn6Lib.GRNewPageStyle")] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x33)] set; }
        /// <summary>
        /// The last four members are declared with DispIds 0x6c = 108, 110, 0x6a = 106 and 0x6d =
        /// 109, out of numeric order. Vtable slots follow this declaration order, not the DispIds,
        /// so sorting the members by number would send early-bound calls to the wrong slots.
        /// </summary>
        [DispId(0x6c)]
        bool RepeatOnPage { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6c)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6c)] set; }
        [DispId(110)]
        bool CenterWithDetailGrid { [MethodImpl(MethodImplOptions.InternalCall), DispId(110)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(110)] set; }
        [DispId(0x6a)]
        bool PrintAtBottom { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6a)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6a)] set; }
        [DispId(0x6d)]
        bool AppendBlankRowExclude { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6d)] get; [param: In] [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6d)] set; }
    }
}
