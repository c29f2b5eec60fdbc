/*
 * Declares the managed view of a COM dual interface for a column content section, so that .NET
 * code can read and set properties and call methods on an object that the native library creates.
 * No member has a body. Each one is marked InternalCall, and the runtime sends the call through
 * COM to the native object, either by vtable slot for early binding or by DispId for late binding.
 * Strings cross the boundary as BSTRs and colors as 32-bit OLE_COLOR values. The interface keeps
 * no state; every value lives in the native component.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace gregn6Lib
{
    /// <summary>
    /// ComImport binds this interface to the native type through the Guid, which must match the
    /// type library exactly or casting the COM object fails. The value 0x10C0 combines the
    /// dispatchable, nonextensible and dual flags, so calls may go through IDispatch or straight
    /// through the vtable.
    /// </summary>
    [ComImport]
    [TypeLibType((short)0x10C0)]
    [Guid("23F65787-D22B-4CA6-BA49-D22B63CA353A")]
    public interface IGRColumnContent : IGRColumnSection
    {
        /// <summary>
        /// Declaration order sets the vtable slot each early-bound call uses, so members must not
        /// be reordered, removed or inserted. The base members below are redeclared because a
        /// ComImport interface does not inherit slots from its base interface.
        /// </summary>
        [DispId(1002)]
        string Tag
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1002)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            [DispId(1002)]
            set;
        }

        /// <summary>
        /// The argument is marshaled as an IDispatch pointer, so the object passed in must be
        /// COM-visible and expose IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1003)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        /// <summary>
        /// Type library flag 0x40 marks this method as hidden. DispIds 0x3e8 and 0x3e9 are 1000 and
        /// 1001, directly before Tag's 1002.
        /// </summary>
        [TypeLibFunc((short)0x40), MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8)]
        void _ObjSave();
        [TypeLibFunc((short)0x40), MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9)]
        void _ObjLoad();
        [ComAliasName("gregn6Lib.GRSectionType")]
        [DispId(1)]
        GRSectionType SectionType { [MethodImpl(MethodImplOptions.InternalCall)] [return: ComAliasName("gregn6Lib.GRSectionType")] [DispId(1)] get; }
        /// <summary>
        /// Parent is returned as a raw IUnknown, so callers receive a plain object and must cast it
        /// to the interface they need.
        /// </summary>
        [DispId(2)]
        object Parent { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IUnknown)] [DispId(2)] get; }
        [DispId(3)]
        IGRFont Font { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] [DispId(3)] get; }
        [DispId(4)]
        IGRControls Controls { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] [DispId(4)] get; }
        [DispId(5)]
        string Name
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(5)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(5)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In]
            set;
        }

        [DispId(6)]
        double Height
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(6)]
            [param: In]
            set;
        }

        [DispId(7)]
        bool CanGrow
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(7)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [DispId(7)]
            set;
        }

        [DispId(8)]
        bool CanShrink
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(8)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(8)]
            set;
        }

        /// <summary>
        /// OLE_COLOR keeps red in the low byte, then green, then blue, so pure red is 0x000000FF
        /// and pure blue is 0x00FF0000. The high byte is not part of the RGB value.
        /// </summary>
        [ComAliasName("stdole.OLE_COLOR")]
        [DispId(9)]
        uint BackColor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            [DispId(9)]
            get;
            [param: ComAliasName("stdole.OLE_COLOR")]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(9)]
            [param: In]
            set;
        }

        [DispId(10)]
        bool Visible
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(10)]
            get;
            [param: In]
            [DispId(10)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(11)]
        bool KeepTogether
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(11)]
            get;
            [param: In]
            [DispId(11)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(12)]
        string BookmarkText
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(12)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [DispId(12)]
            set;
        }

        [DispId(20)]
        string FormatScript
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(20)]
            get;
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [DispId(20)]
            set;
        }

        [DispId(30)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void _HasSectionFormatScript();
        [DispId(50)]
        IGRDetailGrid DetailGrid { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] [DispId(50)] get; }
        /// <summary>
        /// 0x33 is 51, which places Cursor after DetailGrid's 50. The DispIds 0x3d and 0x3e below
        /// are 61 and 62, following SetCellsBackColor's 60.
        /// </summary>
        [DispId(0x33)]
        [ComAliasName("gregn6Lib.GRDisplayCursor")]
        GRDisplayCursor Cursor
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: ComAliasName("gregn6Lib.GRDisplayCursor")]
            [DispId(0x33)]
            get;
            [param: ComAliasName("gregn6Lib.GRDisplayCursor")]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x33)]
            [param: In]
            set;
        }

        /// <summary>
        /// These setters take one color and hand it to the native side, which applies it to the
        /// cells. No per-cell value is passed from managed code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(60)]
        void SetCellsBackColor([In, ComAliasName("stdole.OLE_COLOR")] uint BackColor);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3d)]
        void SetCellsForeColor([In, ComAliasName("stdole.OLE_COLOR")] uint ForeColor);
        /// <summary>
        /// The path crosses as a BSTR and any check on it happens in native code. Because
        /// PreserveSig is not set, a failing HRESULT surfaces in .NET as an exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e)]
        void LoadCursorFile([In, MarshalAs(UnmanagedType.BStr)] string PathFile);
        [DispId(150)]
        IGRColumnContentCells ContentCells { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] [DispId(150)] get; }
        /// <summary>
        /// 0x97 through 0x9b are 151 to 155, continuing the numbering after ContentCells at 150.
        /// </summary>
        [DispId(0x97)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint AlternatingBackColor
        {
            [return: ComAliasName("stdole.OLE_COLOR")]
            [DispId(0x97)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: ComAliasName("stdole.OLE_COLOR")]
            [param: In]
            [DispId(0x97)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// The value is a 32-bit signed integer and no range is enforced on the managed side, so
        /// zero or negative values go to the native component unchanged.
        /// </summary>
        [DispId(0x98)]
        int RowsPerPage
        {
            [DispId(0x98)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x98)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(0x99)]
        bool RowsIncludeGroup
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x99)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x99)]
            [param: In]
            set;
        }

        [DispId(0x9a)]
        bool AdjustRowHeight
        {
            [DispId(0x9a)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [param: In]
            [DispId(0x9a)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }

        [DispId(0x9b)]
        bool GrowToNextRow
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0x9b)]
            get;
            [param: In]
            [DispId(0x9b)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
    }
}
