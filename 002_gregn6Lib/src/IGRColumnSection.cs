/*
 * Declares a COM interop interface whose implementation lives in an unmanaged COM object, which
 * the runtime finds by the Guid's interface id. No InterfaceType attribute is given, so the
 * interface is dual. Early-bound calls go through vtable slots laid out in declaration order.
 * Late-bound callers reach each member through IDispatch by its DispId. Strings cross the boundary
 * as BSTRs.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [Guid("C765E825-5F52-44CB-AAB6-FA89376DA4C0")]
    [ComImport, TypeLibType((short) 0x10c0)]
    public interface IGRColumnSection : IGRSection
    {
        [DispId(0x3ea)]
        string Tag
        {
            [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x3ea)] get;
            // The getter and the setter share DispId 0x3ea. IDispatch tells them apart by the
            // invoke kind, not by the id.
            [param: In, MarshalAs(UnmanagedType.BStr)] [DispId(0x3ea)] set;
        }

        [DispId(0x3eb)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        [DispId(0x3e8), TypeLibFunc(0x40)]
        void _ObjSave();
        [DispId(0x3e9), TypeLibFunc(0x40)]
        void _ObjLoad();
        [DispId(1), ComAliasName("gregn6Lib.GRSectionType")]
        GRSectionType SectionType { [return: ComAliasName("gregn6Lib.GRSectionType")] [DispId(1)] get; }
        [DispId(2)]
        object Parent { [return: MarshalAs(UnmanagedType.IUnknown)] [DispId(2)] get; }
        [DispId(3)]
        IGRFont Font { [return: MarshalAs(UnmanagedType.Interface)] [DispId(3)] get; }
        [DispId(4)]
        IGRControls Controls { [return: MarshalAs(UnmanagedType.Interface)] [DispId(4)] get; }
        [DispId(5)]
        string Name
        {
            [return: MarshalAs(UnmanagedType.BStr)] [DispId(5)] get;
            [param: In, MarshalAs(UnmanagedType.BStr)] [DispId(5)] set;
        }

        [DispId(6)]
        double Height
        {
            [DispId(6)] get;
            [param: In] [DispId(6)] set;
        }

        [DispId(7)]
        bool CanGrow
        {
            [DispId(7)] get;
            [param: In] [DispId(7)] set;
        }

        [DispId(8)]
        bool CanShrink
        {
            [DispId(8)] get;
            [param: In] [DispId(8)] set;
        }

        [DispId(9), ComAliasName("stdole.OLE_COLOR")]
        uint BackColor
        {
            [return: ComAliasName("stdole.OLE_COLOR")] [DispId(9)] get;
            [param: In, ComAliasName("stdole.OLE_COLOR")] [DispId(9)] set;
        }

        [DispId(10)]
        bool Visible
        {
            [DispId(10)] get;
            [param: In] [DispId(10)] set;
        }

        [DispId(11)]
        bool KeepTogether
        {
            [DispId(11)] get;
            [param: In] [DispId(11)] set;
        }

        [DispId(12)]
        string BookmarkText
        {
            [return: MarshalAs(UnmanagedType.BStr)] [DispId(12)] get;
            [param: In, MarshalAs(UnmanagedType.BStr)] [DispId(12)] set;
        }

        [DispId(20)]
        string FormatScript
        {
            [return: MarshalAs(UnmanagedType.BStr)] [DispId(20)] get;
            [param: In, MarshalAs(UnmanagedType.BStr)] [DispId(20)] set;
        }

        [DispId(30)]
        void _HasSectionFormatScript();
        [DispId(50)]
        IGRDetailGrid DetailGrid { [return: MarshalAs(UnmanagedType.Interface)] [DispId(50)] get; }
        [DispId(0x33), ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor Cursor
        {
            [return: ComAliasName("gregn6Lib.GRDisplayCursor")] [DispId(0x33)] get;
            [param: In, ComAliasName("gregn6Lib.GRDisplayCursor")] [DispId(0x33)] set;
        }

        [DispId(60)]
        void SetCellsBackColor([In, ComAliasName("stdole.OLE_COLOR")] uint BackColor);
        [DispId(0x3d)]
        void SetCellsForeColor([In, ComAliasName("stdole.OLE_COLOR")] uint ForeColor);
        [DispId(0x3e)]
        void LoadCursorFile([In, MarshalAs(UnmanagedType.BStr)] string PathFile);
    }
}
