/*
 * Declares a second COM interop interface, found by its own Guid, that derives from the
 * column-section interface and adds two members, TitleCells and RepeatStyle. A ComImport interface
 * gets no vtable slots from its base. For that reason, every base member is declared again here,
 * in the same order and with the same DispIds, ahead of the two new ones. Late-bound callers still
 * reach each member by DispId.
 */
namespace gregn6Lib
{
    using System.Runtime.InteropServices;

    [Guid("08513FC1-CCCE-4603-8DD1-35BA1CA8D1CD"), ComImport, TypeLibType((short) 0x10c0)]
    public interface IGRColumnTitle : IGRColumnSection
    {
        [DispId(0x3ea)]
        string Tag
        {
            [return: MarshalAs(UnmanagedType.BStr)] [DispId(0x3ea)] get;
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

        /// <summary>
        /// The order of attributes inside the brackets has no effect. ComAliasName records only the
        /// type-library name and does not change how the uint is marshalled.
        /// </summary>
        [ComAliasName("stdole.OLE_COLOR"), DispId(9)]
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
        [ComAliasName("gregn6Lib.GRDisplayCursor"), DispId(0x33)]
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
        /// <summary>
        /// The two new members come after every inherited one, so their slots follow the base
        /// layout. Declaring them earlier would shift the slot of every member after them.
        /// </summary>
        [DispId(0x9c)]
        IGRColumnTitleCells TitleCells { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x9c)] get; }
        /// <summary>
        /// The enum crosses the boundary as its underlying integer. ComAliasName only records the
        /// type name used in the type library.
        /// </summary>
        [ComAliasName("gregn6Lib.GRRepeatStyle"), DispId(0xa4)]
        GRRepeatStyle RepeatStyle
        {
            [return: ComAliasName("gregn6Lib.GRRepeatStyle")] [DispId(0xa4)] get;
            [param: In, ComAliasName("gregn6Lib.GRRepeatStyle")] [DispId(0xa4)] set;
        }
    }
}
