/*
 * Declares the COM dual interface for one border's settings: an outer pen and styles, an inner pen
 * with its own styles and indent, and a drop shadow with a flag, width and colour. Both pens are
 * get-only, so the pen objects come back as interfaces and cannot be replaced through this
 * interface. Each getter and setter pair shares one DispId, and the vtable follows declaration
 * order, so reordering properties or accessors shifts the slots the native object expects.
 */
namespace gregn6Lib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    
    
    /// <summary>
    ///Supports the COM DLL interface for the IGRBorder Interface
    ///</summary>
    [ComImport()]
    [Guid("FCDB44D7-4E0B-4EB6-A1E2-092689E8A482")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface IGRBorder
    {
        
        #region Properties
        #region Property: Pen
        /// <summary>
        ///Supports the Property Get for Pen
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        IGRPen Pen
        {
            // Pen comes back as a COM interface pointer wrapped by the runtime; there is no
            // setter, so callers change the pen through IGRPen itself.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        #endregion
        #region Property: Styles
        /// <summary>
        ///Supports the Property Get for Styles
        ///</summary>
        [ComAliasName("gregn6Lib.GRBorderStyles")]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        GRBorderStyles Styles
        {
            // GRBorderStyles crosses as its underlying enum value; ComAliasName only records the
            // type library name and does not change how the value is marshaled.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(2)]
            [return: ComAliasName("gregn6Lib.GRBorderStyles")]
            get;
            // The setter reuses DispId 2 so that a late-bound get and put reach the same property.
            [DispId(2)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRBorderStyles")]
            set;
        }
        #endregion
        #region Property: InnerIndent
        /// <summary>
        ///Supports the Property Get for InnerIndent
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        int InnerIndent
        {
            // InnerIndent is a plain 32-bit integer passed by value both ways, and this side
            // checks no range before the call.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(3)]
            get;
            // [param: In] marks the value as input only, so nothing is copied back to the caller
            // after the set.
            [DispId(3)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        #endregion
        #region Property: InnerPen
        /// <summary>
        ///Supports the Property Get for InnerPen
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        IGRPen InnerPen
        {
            // InnerPen, like Pen, is get-only and hands back an interface pointer rather than a
            // copy of the pen's settings.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        #endregion
        #region Property: InnerStyles
        /// <summary>
        ///Supports the Property Get for InnerStyles
        ///</summary>
        [ComAliasName("gregn6Lib.GRBorderStyles")]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        GRBorderStyles InnerStyles
        {
            // InnerStyles uses the same enum type as Styles but its own DispId 5, so the outer and
            // inner style sets are read and written independently.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(5)]
            [return: ComAliasName("gregn6Lib.GRBorderStyles")]
            get;
            // Writing InnerStyles leaves Styles untouched, since the two go through different
            // DispIds and vtable slots.
            [DispId(5)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRBorderStyles")]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: Shadow
        /// <summary>
        ///Supports the Property Get for Shadow
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(6)]
        bool Shadow
        {
            // VariantBool maps the native VARIANT_BOOL, where true is -1 and false is 0, to a
            // managed bool.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(6)]
            [return: MarshalAs(UnmanagedType.VariantBool)]
            get;
            // On the way in, a managed true becomes -1 and false becomes 0 before the native
            // setter runs.
            [DispId(6)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.VariantBool)]
            set;
        }
        #endregion
        #region Property: ShadowWidth
        /// <summary>
        ///Supports the Property Get for ShadowWidth
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(7)]
        int ShadowWidth
        {
            // ShadowWidth is an untyped 32-bit integer; no unit or range is stated on this side of
            // the call.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(7)]
            get;
            [DispId(7)]
            [param: In]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #region Property: ShadowColor
        /// <summary>
        ///Supports the Property Get for ShadowColor
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(8)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint ShadowColor
        {
            // OLE_COLOR is carried as an unsigned 32-bit value; the alias tells type library
            // readers how to read it, while the marshaler sees a plain uint.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(8)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            // The setter takes the same uint layout the getter returns, so a value read here can
            // be written back unchanged.
            [DispId(8)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            set;
        }
        #endregion
        #endregion
    }
}
