/*
 * Declares the COM dual interface shared by report cells: a tag, copying from another object
 * through Assign, hidden save and load calls, the border, text format, font and controls
 * sub-objects, layout flags, colours, padding, money display options and a mouse cursor. Although
 * it extends IGRObject, a ComImport interface gets its vtable only from the members declared in
 * it. So the first slots after IDispatch go to Tag, Assign, _ObjSave and _ObjLoad in that order,
 * not in their DispId order of 1002, 1003, 1000, 1001. Late-bound callers go by DispId instead, so
 * both the declaration order and the numbers must stay fixed.
 */
namespace gregn6Lib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    
    
    /// <summary>
    ///Supports the COM DLL interface for the IGRCellBase Interface
    ///</summary>
    [ComImport()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [Guid("E5561733-9CD9-4D47-AE6B-3CB10A3D6772")]
    public interface IGRCellBase : IGRObject
    {
        #region Property: Tag
        /// <summary>
        ///Supports the Property Get for Tag
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(1002)]
        string Tag
        {
            // The getter's BSTR becomes a new managed string; since managed strings are immutable,
            // the cell's tag changes only through the setter below.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(1002)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The setter passes the managed string in as a BSTR for the length of the call, under
            // the same DispId 1002 as the getter.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(1002)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        #endregion
        #region Method: Assign
        /// <summary>
        ///Supports the Method Assign
        ///</summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1003)]
        void Assign([In] [MarshalAs(UnmanagedType.IDispatch)] object Object);
        #endregion
        #region Method: _ObjSave
        /// <summary>
        ///Supports the Method _ObjSave
        ///</summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1000)]
        void _ObjSave();
        #endregion
        #region Method: _ObjLoad
        /// <summary>
        ///Supports the Method _ObjLoad
        ///</summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(1001)]
        void _ObjLoad();
        #endregion
        #region Property: Border
        /// <summary>
        ///Supports the Property Get for Border
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        IGRBorder Border
        {
            // Border has no setter here, so a cell's border settings are changed through the
            // returned IGRBorder's own setters instead of by assigning a new border.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        #endregion
        #region Property: TextFormat
        /// <summary>
        ///Supports the Property Get for TextFormat
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        IGRTextFormat TextFormat
        {
            // TextFormat, like Border, Font and Controls, is get-only and comes back as a COM
            // interface pointer inside a runtime callable wrapper.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(2)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        #endregion
        #region Property: Font
        /// <summary>
        ///Supports the Property Get for Font
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        IGRFont Font
        {
            // Font is returned as an IGRFont interface; this interface gives no way to assign a
            // different font object.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(3)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        #endregion
        #region Property: Controls
        /// <summary>
        ///Supports the Property Get for Controls
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        IGRControls Controls
        {
            // DispIds here are not contiguous (1 to 8, 15, 16, 20 to 22, 35 to 38, 40, 41, 50,
            // 60), so late-bound code must use the exact numbers rather than count positions.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        #endregion
        #region Property: FreeCell
        /// <summary>
        ///Supports the Property Get for FreeCell
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        bool FreeCell
        {
            // FreeCell crosses as a VARIANT_BOOL, so the native -1 reads as true and 0 as false.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(5)]
            [return: MarshalAs(UnmanagedType.VariantBool)]
            get;
            // The setter sends true as -1 and false as 0, under the same DispId 5 as the getter.
            [DispId(5)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.VariantBool)]
            set;
        }
        #endregion
        #region Property: BorderCustom
        /// <summary>
        ///Supports the Property Get for BorderCustom
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        bool BorderCustom
        {
            // BorderCustom uses DispId 6, which Border does not share, so this flag is read and
            // written apart from the Border sub-object.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(6)]
            [return: MarshalAs(UnmanagedType.VariantBool)]
            get;
            // [param: In] means the flag is only passed in; the setter returns nothing to the
            // caller.
            [DispId(6)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.VariantBool)]
            set;
        }
        #endregion
        #region Property: BackColor
        /// <summary>
        ///Supports the Property Get for BackColor
        ///</summary>
        [ComAliasName("stdole.OLE_COLOR")]
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        uint BackColor
        {
            // BackColor is an OLE_COLOR carried as a uint; the alias is type library information
            // only and the marshaler passes the raw 32 bits.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(7)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            // Writing BackColor passes the uint through unchanged, so a value read from one cell
            // can be written to another as is.
            [DispId(7)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        #endregion
        #region Property: ForeColor
        /// <summary>
        ///Supports the Property Get for ForeColor
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ForeColor
        {
            // ForeColor uses the same uint OLE_COLOR layout as BackColor under its own DispId 8.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(8)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            // The setter passes the value in only; nothing is copied back after the call.
            [DispId(8)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
        #endregion
        #region Property: CanGrow
        /// <summary>
        ///Supports the Property Get for CanGrow
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        bool CanGrow
        {
            // CanGrow and CanShrink are separate VARIANT_BOOL properties with their own DispIds 15
            // and 16, so setting one does not set the other through this interface.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(15)]
            [return: MarshalAs(UnmanagedType.VariantBool)]
            get;
            // The managed bool goes in as -1 for true and 0 for false.
            [DispId(15)]
            [param: In]
            [param: MarshalAs(UnmanagedType.VariantBool)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: CanShrink
        /// <summary>
        ///Supports the Property Get for CanShrink
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        bool CanShrink
        {
            // CanShrink's getter maps the native -1 or 0 to true or false, as the other
            // VariantBool getters here do.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(16)]
            [return: MarshalAs(UnmanagedType.VariantBool)]
            get;
            // The setter keeps DispId 16 so that late-bound put and get address one property.
            [DispId(16)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.VariantBool)]
            set;
        }
        #endregion
        #region Property: PrintType
        /// <summary>
        ///Supports the Property Get for PrintType
        ///</summary>
        [ComAliasName("gregn6Lib.GRPrintType")]
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        GRPrintType PrintType
        {
            // GRPrintType crosses as its underlying enum value; ComAliasName only names it for
            // type library readers.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(20)]
            [return: ComAliasName("gregn6Lib.GRPrintType")]
            get;
            // [param: In] passes the enum value in only, and the setter reuses DispId 20.
            [DispId(20)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRPrintType")]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: Cursor
        /// <summary>
        ///Supports the Property Get for Cursor
        ///</summary>
        [ComAliasName("gregn6Lib.GRDisplayCursor")]
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        GRDisplayCursor Cursor
        {
            // Cursor holds a GRDisplayCursor enum value, while LoadCursorFile (DispId 50) takes a
            // cursor from a file path, and _CursorHandle exposes a handle read-only.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(21)]
            [return: ComAliasName("gregn6Lib.GRDisplayCursor")]
            get;
            // The setter passes the enum value by value under DispId 21.
            [DispId(21)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRDisplayCursor")]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: ShrinkFontToFit
        /// <summary>
        ///Supports the Property Get for ShrinkFontToFit
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        bool ShrinkFontToFit
        {
            // ShrinkFontToFit is a VARIANT_BOOL property, so the native -1 or 0 is read as true or
            // false.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(22)]
            [return: MarshalAs(UnmanagedType.VariantBool)]
            get;
            // True goes in as -1 and false as 0.
            [DispId(22)]
            [param: In]
            [param: MarshalAs(UnmanagedType.VariantBool)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: PaddingLeft
        /// <summary>
        ///Supports the Property Get for PaddingLeft
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        int PaddingLeft
        {
            // The four padding properties are plain 32-bit integers under DispIds 35 to 38, one
            // per side, with no unit or range checked on this side.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(35)]
            get;
            // The value is passed in only; nothing is written back to the caller.
            [DispId(35)]
            [param: In]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: PaddingRight
        /// <summary>
        ///Supports the Property Get for PaddingRight
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        int PaddingRight
        {
            // PaddingRight follows the same int layout as PaddingLeft under DispId 36.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(36)]
            get;
            [DispId(36)]
            [param: In]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: PaddingTop
        /// <summary>
        ///Supports the Property Get for PaddingTop
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        int PaddingTop
        {
            // PaddingTop uses DispId 37; its getter and setter share that number.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(37)]
            get;
            [DispId(37)]
            [param: In]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: PaddingBottom
        /// <summary>
        ///Supports the Property Get for PaddingBottom
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        int PaddingBottom
        {
            // PaddingBottom uses DispId 38, the last of the four padding sides.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(38)]
            get;
            [DispId(38)]
            [param: In]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: ShowMoneyLabel
        /// <summary>
        ///Supports the Property Get for ShowMoneyLabel
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        bool ShowMoneyLabel
        {
            // ShowMoneyLabel and ShowMoneyLine are independent VARIANT_BOOL flags under DispIds 40
            // and 41.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(40)]
            [return: MarshalAs(UnmanagedType.VariantBool)]
            get;
            // The setter converts the managed bool to -1 or 0 before the native call.
            [DispId(40)]
            [param: In]
            [param: MarshalAs(UnmanagedType.VariantBool)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: ShowMoneyLine
        /// <summary>
        ///Supports the Property Get for ShowMoneyLine
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(41)]
        bool ShowMoneyLine
        {
            // ShowMoneyLine reads the native -1 or 0 as true or false, the same way as
            // ShowMoneyLabel.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(41)]
            [return: MarshalAs(UnmanagedType.VariantBool)]
            get;
            // Writing this flag goes through DispId 41 only, so ShowMoneyLabel is left as it was.
            [DispId(41)]
            [param: In]
            [param: MarshalAs(UnmanagedType.VariantBool)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Method: LoadCursorFile
        /// <summary>
        ///Supports the Method LoadCursorFile
        ///</summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(50)]
        void LoadCursorFile([In] [MarshalAs(UnmanagedType.BStr)] string PathFile);
        #endregion
        #region Property: _CursorHandle
        /// <summary>
        ///Supports the Property Get for _CursorHandle
        ///</summary>
        [ComAliasName("stdole.OLE_HANDLE")]
        [System.Runtime.InteropServices.DispIdAttribute(60)]
        int _CursorHandle
        {
            // FHidden keeps this getter out of type library browsers; the handle comes back as a
            // 32-bit int through the OLE_HANDLE alias and has no setter, so it can only be read
            // here.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(60)]
            [TypeLibFunc(TypeLibFuncFlags.FHidden)]
            [return: ComAliasName("stdole.OLE_HANDLE")]
            get;
        }
        #endregion
    }
}
