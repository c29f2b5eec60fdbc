/*
 * Exposes a COM-imported parameter interface that carries its value two ways: as a VARIANT through
 * Value, or through the typed properties AsInteger, AsFloat, AsString, AsBoolean and AsDateTime,
 * each with its own DispId. Like the section interfaces, it restates Tag and IGRObject's Assign,
 * _ObjSave and _ObjLoad before its own members, so vtable slots follow declaration order.
 * DataType, IsNull, DisplayText and Clear complete the member list.
 */
namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType((short) 0x10c0), Guid("23AF6C8A-0F15-45E3-A10D-9373BB15AC86")]
    public interface IGRParameter : IGRObject
    {
        [DispId(1002)]
        string Tag { [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1002)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3eb)]
        void Assign([In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8), TypeLibFunc((short) 0x40)]
        void _ObjSave();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9), TypeLibFunc((short) 0x40)]
        void _ObjLoad();

        /// <summary>
        /// DataType is an enum passed as its underlying integer; ComAliasName only keeps the
        /// type-library name.
        /// </summary>
        [DispId(1), ComAliasName("gregn6Lib.GRParameterDataType")]
        GRParameterDataType DataType { [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [return: ComAliasName("gregn6Lib.GRParameterDataType")] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(1)] [param: In, ComAliasName("gregn6Lib.GRParameterDataType")] set; }
        [DispId(2)]
        string Name { [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(2)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// Because of MarshalAs Struct, Value travels as a VARIANT. An int, double, string, bool or
        /// DateTime assigned to it becomes the matching VARIANT type, and null becomes VT_EMPTY.
        /// </summary>
        [DispId(3)]
        object Value { [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(3)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
        [DispId(4)]
        string Format { [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(4)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        /// <summary>
        /// The typed accessors use DispIds 7 to 11; ids 5 and 6 are skipped, so they must not be
        /// renumbered to close the gap.
        /// </summary>
        [DispId(7)]
        int AsInteger { [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(7)] [param: In] set; }
        [DispId(8)]
        double AsFloat { [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(8)] [param: In] set; }
        [DispId(9)]
        string AsString { [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] [return: MarshalAs(UnmanagedType.BStr)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(9)] [param: In, MarshalAs(UnmanagedType.BStr)] set; }
        [DispId(10)]
        bool AsBoolean { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [param: In] set; }
        /// <summary>
        /// DateTime is marshaled by default as an OLE Automation DATE: a double holding whole days
        /// plus a fraction of a day, so noon shows up as a .5 fraction.
        /// </summary>
        [DispId(11)]
        DateTime AsDateTime { [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] [param: In] set; }
        /// <summary>
        /// DisplayText and IsNull are get-only here, so a .NET caller cannot assign them directly.
        /// </summary>
        [DispId(15)]
        string DisplayText { [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x10)]
        bool IsNull { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x10)] get; }
        /// <summary>
        /// Clear takes no arguments and returns nothing, so a caller learns of a failure only
        /// through a thrown COMException.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(20)]
        void Clear();
    }
}
