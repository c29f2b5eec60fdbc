/*
 * Declares a COM dual interface through which managed code drives a native binary data buffer.
 * Callers fill it from a file, a field, Base64 text, a VARIANT or raw memory, then read its size
 * or its Base64 form, or write it out to a file or a VARIANT. The runtime forwards early-bound
 * calls by vtable slot, which follows declaration order, and late-bound calls by DispId, so
 * members must keep both their position and their numbers. LoadFromMemory takes a ref to the first
 * byte plus a count, so a caller passes ref buffer[0] and a count no larger than the bytes from
 * that element on; an empty array has no element 0 to pass.
 */
namespace gregn6Lib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security;
    
    
    /// <summary>
    ///Supports the COM DLL interface for the IGRBinaryObject Interface
    ///</summary>
    [ComImport()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    [Guid("45F9B62D-9E33-484A-BB3C-BD58007BDAA2")]
    public interface IGRBinaryObject
    {
        
        #region Properties
        #region Property: DataSize
        /// <summary>
        ///Supports the Property Get for DataSize
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        int DataSize
        {
            // Because the interface is dual, a compiled caller reaches this getter through its
            // vtable position while a script caller uses DispId 1, so moving the member breaks the
            // first path and renumbering breaks the second.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(1)]
            get;
        }
        #endregion
        #region Property: AsBase64Text
        /// <summary>
        ///Supports the Property Get for AsBase64Text
        ///</summary>
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        string AsBase64Text
        {
            // The marshaler turns the returned BSTR into a new managed string; the Load and Save
            // methods report success as VariantBool, which maps the native -1 or 0 to true or
            // false.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispId(2)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        #endregion
        #endregion
        #region Methods
        #region Method: LoadFromFile
        /// <summary>
        ///Supports the Method LoadFromFile
        ///</summary>
        [DispId(10)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool LoadFromFile([In] [MarshalAs(UnmanagedType.BStr)] string PathFile);
        #endregion
        #region Method: LoadFromField
        /// <summary>
        ///Supports the Method LoadFromField
        ///</summary>
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool LoadFromField([In] [MarshalAs(UnmanagedType.Interface)] IGRField Field);
        #endregion
        #region Method: LoadFromBase64Text
        /// <summary>
        ///Supports the Method LoadFromBase64Text
        ///</summary>
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(12)]
        bool LoadFromBase64Text([In] [MarshalAs(UnmanagedType.BStr)] string Base64Text);
        #endregion
        #region Method: LoadFromVariant
        /// <summary>
        ///Supports the Method LoadFromVariant
        ///</summary>
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(14)]
        bool LoadFromVariant([In] [MarshalAs(UnmanagedType.Struct)] object Buf);
        #endregion
        #region Method: SaveToFile
        /// <summary>
        ///Supports the Method SaveToFile
        ///</summary>
        [DispId(15)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        bool SaveToFile([In] [MarshalAs(UnmanagedType.BStr)] string PathFile);
        #endregion
        #region Method: SaveToVariant
        /// <summary>
        ///Supports the Method SaveToVariant
        ///</summary>
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(16)]
        object SaveToVariant();
        #endregion
        #region Method: LoadFromMemory
        /// <summary>
        ///Supports the Method LoadFromMemory
        ///</summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispId(20)]
        void LoadFromMemory([In] ref byte pData, [In] int ByteCount);
        #endregion
        #endregion
    }
}
