/*
 * Wraps a native picture object as a dual COM interface. Its type and pixel size are read-only.
 * The image can be replaced through OlePicture or one of the load methods, and written back out to
 * a file or to memory. Render draws it into a device context and takes the target rectangle,
 * alignment, sizing, background, transparency and rotation in a single call.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace gregn6Lib
{
    [ComImport]
    [Guid("17807BD9-44BC-4550-B104-C2A074786BFF")]
    [TypeLibType(TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IGRPicture
    {
        [DispId(1)]
        [ComAliasName("gregn6Lib.GRPictureType")]
        GRPictureType Type
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1)]
            [return: ComAliasName("gregn6Lib.GRPictureType")]
            get;
        }
        [DispId(2)]
        int Width
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(2)]
            get;
        }
        [DispId(3)]
        int Height
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(3)]
            get;
        }
        [DispId(4)]
        stdole.IPicture OlePicture
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(4)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// The device context handle is typed as a 32-bit OLE_HANDLE, so a caller holding an IntPtr
        /// hdc has to convert it to int.
        /// </summary>
        [DispId(10)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Render([In][ComAliasName("stdole.OLE_HANDLE")] int hdc, [In] int Left, [In] int Top, [In] int Width, [In] int Height, [In][ComAliasName("gregn6Lib.GRPictureAlignment")] GRPictureAlignment PictureAlignment, [In][ComAliasName("gregn6Lib.GRPictureSizeMode")] GRPictureSizeMode PictureSizeMode, [In] uint BackColor, [In] bool FillBack, [In][ComAliasName("gregn6Lib.GRPictureTransparentMode")] GRPictureTransparentMode Transparent, [In][ComAliasName("gregn6Lib.GRPictureRotateMode")] GRPictureRotateMode RotateMode);
        [DispId(11)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool LoadFromFile([In][MarshalAs(UnmanagedType.BStr)] string PathFile);
        [DispId(12)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool LoadFromBinary([In][MarshalAs(UnmanagedType.Interface)] IGRBinaryObject pBinaryObject);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(13)]
        bool SaveToFile([In][MarshalAs(UnmanagedType.BStr)] string PathFile);
        /// <summary>
        /// Passing the first byte by reference hands the COM side a pointer to the buffer, so the
        /// caller should pass element 0 of an array that holds at least ByteCount bytes.
        /// </summary>
        [DispId(20)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void LoadFromMemory([In] ref byte pData, [In] int ByteCount);
        /// <summary>
        /// Both results come back through out parameters: a handle to the data, typed as a 32-bit
        /// OLE_HANDLE, and its length in bytes.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(21)]
        void SaveToMemory([ComAliasName("stdole.OLE_HANDLE")] out int ppData, out int pBytesCount);
        [DispId(30)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool LoadFromField([In][MarshalAs(UnmanagedType.BStr)] string DataField);
    }
}
