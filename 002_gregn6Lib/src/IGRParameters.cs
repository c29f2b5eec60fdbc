/*
 * Declares the COM interface through which .NET code reaches a native parameter collection. The
 * runtime routes every call to the underlying COM object by its dispatch ID, so none of these
 * members hold any logic. Items can be reached by a VARIANT index, by position through ItemAt, or
 * by name through IndexByName, and the collection can be walked with foreach.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace gregn6Lib
{
    [ComImport]
    [Guid("D40307C2-9342-4C0D-9734-A103418186FE")]
    [TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IGRParameters : global::System.Collections.IEnumerable
    {
        /// <summary>
        /// DispId 0 makes this the default member, so late-bound callers can index the collection
        /// directly; the index crosses as a VARIANT and the COM object decides how to read it.
        /// </summary>
        [DispId(0)]
        IGRParameter this[[In][MarshalAs(UnmanagedType.Struct)] object Index]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(0)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// DispId -4 is the standard new-enum ID; the custom marshaler wraps the returned
        /// IEnumVARIANT as an IEnumerator so foreach works.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        global::System.Collections.IEnumerator GetEnumerator();

        [DispId(1)]
        int Count
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRParameter Add();

        [DispId(3)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Remove([In][MarshalAs(UnmanagedType.Struct)] object Index);

        [DispId(4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RemoveAll();

        [DispId(5)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int IndexByName([In][MarshalAs(UnmanagedType.BStr)] string Name);

        [DispId(6)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IGRParameter ItemAt([In] int Index);

        [DispId(7)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ChangeItemOrder([In][MarshalAs(UnmanagedType.Struct)] object Index, [In] int NewOrder);
    }
}
