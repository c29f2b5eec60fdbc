/*
 * Exposes a native report section to .NET through COM interop, so managed code can read and set
 * its layout properties, reach its font and controls, and pass another object to Assign. No member
 * has a body; the runtime wrapper forwards each call to the native object.
 */
namespace gregn6Lib
{

using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// The Guid is the interface ID the runtime asks the native object for. The dual flags let callers
/// bind either through the vtable or late through IDispatch by DispId.
/// </summary>
[ComImport, Guid("77FD1006-7067-41FF-A712-0F356A6ACE8C"), InterfaceType(ComInterfaceType.InterfaceIsDual), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
public interface IGRSection : IGRObject
{
    /// <summary>
    /// For early-bound calls, declaration order here fixes the vtable slot of each member.
    /// Reordering or inserting members would send calls to the wrong native function, even though
    /// the DispIds stay correct.
    /// </summary>
    [DispId(1002)]
    string Tag { [DispId(1002), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(1002), MethodImpl(MethodImplOptions.InternalCall)] set; }

    /// <summary>
    /// The argument is marshaled as an IDispatch pointer, so it must be a COM-visible object.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(1003)]
    void Assign([MarshalAs(UnmanagedType.IDispatch), In] object Object);
    /// <summary>
    /// FHidden keeps this member out of type library browsers; it stays callable.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(1000)]
    [TypeLibFunc(TypeLibFuncFlags.FHidden)]
    void _ObjSave();

    [MethodImpl(MethodImplOptions.InternalCall), DispId(1001)]
    [TypeLibFunc(TypeLibFuncFlags.FHidden)]
    void _ObjLoad();
    [DispId(1)]
    [ComAliasName("gregn6Lib.GRSectionType")]
    GRSectionType SectionType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: ComAliasName("gregn6Lib.GRSectionType")] get; }

    /// <summary>
    /// Returned as a bare IUnknown, so callers must cast it to a specific interface before use.
    /// </summary>
    [DispId(2)]
    object Parent { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.IUnknown)] get; }

    [DispId(3)]
    IGRFont Font { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(4)]
    IGRControls Controls { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.Interface)] get; }

    [DispId(5)]
    string Name { [DispId(5), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [DispId(5), MethodImpl(MethodImplOptions.InternalCall)] set; }

    [DispId(6)]
    double Height { [MethodImpl(MethodImplOptions.InternalCall), DispId(6)] get; [DispId(6), MethodImpl(MethodImplOptions.InternalCall)] set; }

    [DispId(7)]
    bool CanGrow { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] get; [DispId(7), MethodImpl(MethodImplOptions.InternalCall)] set; }

    [DispId(8)]
    bool CanShrink { [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] set; }

    /// <summary>
    /// OLE_COLOR is a 32-bit value, which is why it is held as uint.
    /// </summary>
    [ComAliasName("stdole.OLE_COLOR")]
    [DispId(9)]
    uint BackColor { [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] [return: ComAliasName("stdole.OLE_COLOR")] get; [DispId(9), MethodImpl(MethodImplOptions.InternalCall)] [param: ComAliasName("stdole.OLE_COLOR")] set; }

    [DispId(10)]
    bool Visible { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] get; [DispId(10), MethodImpl(MethodImplOptions.InternalCall)] set; }

    [DispId(11)]
    bool KeepTogether { [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] set; }

    [DispId(12)]
    string BookmarkText { [DispId(12), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] set; }

    [DispId(20)]
    string FormatScript { [DispId(20), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] set; }

    /// <summary>
    /// Both hidden members use DispIds that the public members do not reuse.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall), DispId(30)]
    void _HasSectionFormatScript();
}
}
