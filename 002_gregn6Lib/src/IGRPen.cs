/*
 * Exposes a native pen object to .NET as a dual COM interface, with its style, width and colour,
 * and every property read or write goes straight to the COM object.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace gregn6Lib
{
    [ComImport]
    [Guid("C9EF8E78-8E3A-428C-93C5-F52E146CB6FF")]
    [TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IGRPen
    {
        /// <summary>
        /// Uses the library's GRPenStyle enumeration rather than a raw integer, and the alias keeps
        /// that name in the type library.
        /// </summary>
        [DispId(1)]
        [ComAliasName("gregn6Lib.GRPenStyle")]
        GRPenStyle Style
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: ComAliasName("gregn6Lib.GRPenStyle")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [param: In]
            [param: ComAliasName("gregn6Lib.GRPenStyle")]
            set;
        }

        [DispId(2)]
        double Width
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2)]
            [param: In]
            set;
        }

        /// <summary>
        /// Typed as uint because OLE_COLOR is a 32-bit unsigned value; the alias records the stdole
        /// type name for COM callers.
        /// </summary>
        [DispId(3)]
        [ComAliasName("stdole.OLE_COLOR")]
        uint Color
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            [return: ComAliasName("stdole.OLE_COLOR")]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            [param: In]
            [param: ComAliasName("stdole.OLE_COLOR")]
            set;
        }
    }
}
