/*
 * Declares a COM-imported interface whose three methods run inside the underlying COM object.
 * Assign accepts any object that exposes IDispatch. The order of the declarations fixes which
 * vtable slot each call uses.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType((short) 0x10c0), Guid("07120975-B963-4F85-9B4D-0AC979FEBB5D")]
    public interface IGRObject
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3eb)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8), TypeLibFunc((short) 0x40)]
        void _ObjSave();
        [MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc((short) 0x40), DispId(0x3e9)]
        void _ObjLoad();
    }
}
