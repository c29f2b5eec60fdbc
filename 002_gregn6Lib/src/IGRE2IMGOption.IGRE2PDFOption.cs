#pragma warning disable 1591

namespace gregn6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    
    /// <summary>
    /// IGRE2IMGOption Interface
    /// </summary>
    [ComImport()]
    [Guid("81727F33-8D8C-45DC-B525-07ABDC5FB652")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IGRE2IMGOption : IGRExportOption
    {
        
        /// <summary>
        /// FileName Property
        /// </summary>
        [DispId(1)]
        string FileName
        {
            // With no InterfaceType attribute, the runtime treats this ComImport interface as
            // dual. Its vtable therefore starts after the three IUnknown and four IDispatch slots,
            // and then follows this declaration's own members in order. Inheriting IGRExportOption
            // adds no slots, which is why the shared members are repeated here. Each accessor
            // takes one slot, getter before setter, so this getter is slot 7 and the setter below
            // is slot 8. Inserting, removing or reordering anything shifts every later slot and
            // breaks early-bound calls.
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The setter repeats DispId 1 so that IDispatch pairs it with the getter as one
            // property. Late-bound callers reach both accessors by that ID, while early-bound
            // callers use slots 7 and 8. In marks the string as passed one way, converted to a
            // BSTR for the duration of the call.
            [DispId(1)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// ExportType Property
        /// </summary>
        [DispId(2)]
        [ComAliasName("gregn6Lib.GRExportType")]
        GRExportType ExportType
        {
            // There is no setter, so managed code cannot assign ExportType through this interface.
            // ComAliasName only records the type-library alias; it performs no conversion, and the
            // value arrives as the GRExportType enum. This getter takes slot 9, right after
            // FileName's pair.
            [DispId(2)]
            [return: ComAliasName("gregn6Lib.GRExportType")]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// MailExportFile Property
        /// </summary>
        [DispId(3)]
        bool MailExportFile
        {
            // A bool with no MarshalAs in a COM interface is marshaled as VARIANT_BOOL, where true
            // is -1 and false is 0. On the way back, any nonzero value becomes true.
            [DispId(3)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The In attribute has little effect on a VARIANT_BOOL passed by value. The setter
            // still must keep DispId 3 so that late binding treats it as the same property as the
            // getter.
            [DispId(3)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// MailTo Property
        /// </summary>
        [DispId(4)]
        string MailTo
        {
            // For a BStr return, the runtime copies the native BSTR into a managed string and
            // frees the BSTR. Callers therefore never release anything themselves.
            [DispId(4)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // MailTo, MailSubject and MailText each follow the FileName pattern: a BSTR getter and
            // setter sharing one DispId. Each pair takes two consecutive vtable slots.
            [DispId(4)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// MailSubject Property
        /// </summary>
        [DispId(5)]
        string MailSubject
        {
            [DispId(5)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(5)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// MailText Property
        /// </summary>
        [DispId(6)]
        string MailText
        {
            [DispId(6)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(6)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AbortShowOptionDlg Property
        /// </summary>
        [DispId(7)]
        bool AbortShowOptionDlg
        {
            // AbortShowOptionDlg and AbortOpenFile are plain VARIANT_BOOL properties, with DispIds
            // 7 and 8, that the interface stores and returns. This declaration attaches no other
            // behaviour to them.
            [DispId(7)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(7)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AbortOpenFile Property
        /// </summary>
        [DispId(8)]
        bool AbortOpenFile
        {
            [DispId(8)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(8)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AsE2CellOption Property
        /// </summary>
        [DispId(9)]
        IGRE2CellOption AsE2CellOption
        {
            // MarshalAs Interface makes the runtime wrap the returned interface pointer in a
            // runtime callable wrapper. If the same COM object already has a wrapper in this
            // process, that wrapper is reused.
            [DispId(9)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2XLSOption Property
        /// </summary>
        [DispId(10)]
        IGRE2XLSOption AsE2XLSOption
        {
            // The eight As getters take DispIds 9 to 16 in a continuous run. They occupy eight
            // consecutive vtable slots, 16 through 23 counted from zero, directly after the abort
            // flags.
            [DispId(10)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2TXTOption Property
        /// </summary>
        [DispId(11)]
        IGRE2TXTOption AsE2TXTOption
        {
            [DispId(11)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2HTMOption Property
        /// </summary>
        [DispId(12)]
        IGRE2HTMOption AsE2HTMOption
        {
            [DispId(12)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2RTFOption Property
        /// </summary>
        [DispId(13)]
        IGRE2RTFOption AsE2RTFOption
        {
            [DispId(13)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2PDFOption Property
        /// </summary>
        [DispId(14)]
        IGRE2PDFOption AsE2PDFOption
        {
            // IGRE2PDFOption is declared later in this file, and each of the two interfaces
            // exposes a getter for the other. A caller holding either view can therefore request
            // the other through these properties.
            [DispId(14)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2CSVOption Property
        /// </summary>
        [DispId(15)]
        IGRE2CSVOption AsE2CSVOption
        {
            [DispId(15)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2IMGOption Property
        /// </summary>
        [DispId(16)]
        IGRE2IMGOption AsE2IMGOption
        {
            // On this interface, AsE2IMGOption is typed as its own declaring interface. Its slot
            // and DispId still have to stay in place to keep the shared layout identical to
            // IGRE2PDFOption's.
            [DispId(16)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// ShowOptionDlg Method
        /// </summary>
        [DispId(20)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ShowOptionDlg();
        
        /// <summary>
        /// _GetFileTextResID Method
        /// </summary>
        [DispId(30)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void _GetFileTextResID([Out()] out uint pExtFileNameID, [Out()] out uint pExtFileDescID);
        
        /// <summary>
        /// ImageType Property
        /// </summary>
        [DispId(50)]
        [ComAliasName("gregn6Lib.GRExportImageType")]
        GRExportImageType ImageType
        {
            // The image-only members begin at DispId 50. The gap after 30 does not matter to
            // IDispatch, which looks IDs up rather than indexing them. Counting the 25 shared
            // slots after the seven inherited ones, this getter is vtable slot 32.
            [DispId(50)]
            [return: ComAliasName("gregn6Lib.GRExportImageType")]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The setter's ComAliasName on the parameter mirrors the getter's return alias. Like
            // the getter's, it is metadata only.
            [DispId(50)]
            [param: In()]
            [param: ComAliasName("gregn6Lib.GRExportImageType")]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// DPI Property
        /// </summary>
        [DispId(51)]
        int DPI
        {
            // DPI is a plain 32-bit int with no range imposed by this declaration. Zero, negative
            // or very large values reach the COM object exactly as given. The getter is slot 34
            // and the setter slot 35.
            [DispId(51)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(51)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
    }
    
    /// <summary>
    /// IGRE2PDFOption Interface
    /// </summary>
    [ComImport()]
    [Guid("273631DD-1CAC-49E9-92EE-584F48921A1E")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IGRE2PDFOption : IGRExportOption
    {
        
        /// <summary>
        /// FileName Property
        /// </summary>
        [DispId(1)]
        string FileName
        {
            // This interface repeats the same shared members, DispIds and order as IGRE2IMGOption,
            // for the same vtable reason. FileName is again slots 7 and 8, and the shared block
            // again ends at slot 31.
            [DispId(1)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// ExportType Property
        /// </summary>
        [DispId(2)]
        [ComAliasName("gregn6Lib.GRExportType")]
        GRExportType ExportType
        {
            // As in the image interface, ExportType here is read-only. It keeps DispId 2 and slot
            // 9.
            [DispId(2)]
            [return: ComAliasName("gregn6Lib.GRExportType")]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// MailExportFile Property
        /// </summary>
        [DispId(3)]
        bool MailExportFile
        {
            [DispId(3)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // Every setter here, including this one, carries In and the DispId of its getter.
            // Dropping either accessor would move all later slots down by one.
            [DispId(3)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// MailTo Property
        /// </summary>
        [DispId(4)]
        string MailTo
        {
            [DispId(4)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(4)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// MailSubject Property
        /// </summary>
        [DispId(5)]
        string MailSubject
        {
            [DispId(5)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(5)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// MailText Property
        /// </summary>
        [DispId(6)]
        string MailText
        {
            [DispId(6)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(6)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AbortShowOptionDlg Property
        /// </summary>
        [DispId(7)]
        bool AbortShowOptionDlg
        {
            [DispId(7)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(7)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AbortOpenFile Property
        /// </summary>
        [DispId(8)]
        bool AbortOpenFile
        {
            [DispId(8)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(8)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AsE2CellOption Property
        /// </summary>
        [DispId(9)]
        IGRE2CellOption AsE2CellOption
        {
            // These getters mirror the image interface's As members one for one. Because both
            // interfaces place them identically, the two interfaces keep their shared slot numbers
            // equal.
            [DispId(9)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2XLSOption Property
        /// </summary>
        [DispId(10)]
        IGRE2XLSOption AsE2XLSOption
        {
            [DispId(10)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2TXTOption Property
        /// </summary>
        [DispId(11)]
        IGRE2TXTOption AsE2TXTOption
        {
            [DispId(11)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2HTMOption Property
        /// </summary>
        [DispId(12)]
        IGRE2HTMOption AsE2HTMOption
        {
            [DispId(12)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2RTFOption Property
        /// </summary>
        [DispId(13)]
        IGRE2RTFOption AsE2RTFOption
        {
            [DispId(13)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2PDFOption Property
        /// </summary>
        [DispId(14)]
        IGRE2PDFOption AsE2PDFOption
        {
            // On this interface, AsE2PDFOption returns this same interface type. Its slot is kept
            // so that the shared block stays the same length as the image interface's.
            [DispId(14)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2CSVOption Property
        /// </summary>
        [DispId(15)]
        IGRE2CSVOption AsE2CSVOption
        {
            [DispId(15)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// AsE2IMGOption Property
        /// </summary>
        [DispId(16)]
        IGRE2IMGOption AsE2IMGOption
        {
            [DispId(16)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// ShowOptionDlg Method
        /// </summary>
        [DispId(20)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ShowOptionDlg();
        
        /// <summary>
        /// _GetFileTextResID Method
        /// </summary>
        [DispId(30)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void _GetFileTextResID([Out()] out uint pExtFileNameID, [Out()] out uint pExtFileDescID);
        
        /// <summary>
        /// Author Property
        /// </summary>
        [DispId(60)]
        string Author
        {
            // The PDF-only members start at DispId 60 and at vtable slot 32. That is the same slot
            // where the image interface puts ImageType, since the two interfaces diverge only
            // after the shared block. The IDs 60 to 65 need to be unique only within this
            // interface.
            [DispId(60)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(60)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Creator Property
        /// </summary>
        [DispId(61)]
        string Creator
        {
            // Creator follows the same BSTR getter-and-setter pattern as Author, at slots 34 and
            // 35.
            [DispId(61)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(61)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Subject Property
        /// </summary>
        [DispId(62)]
        string Subject
        {
            // Subject at DispId 62 is a PDF document property, separate from MailSubject at DispId
            // 5. Assigning one does not touch the other through this declaration.
            [DispId(62)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(62)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AnsiTextMode Property
        /// </summary>
        [DispId(63)]
        bool AnsiTextMode
        {
            // AnsiTextMode, AutoShrinkFont and Compressed are VARIANT_BOOL properties at DispIds
            // 63 to 65. With Subject's pair ending at slot 37, their getter and setter pairs
            // occupy slots 38 to 43.
            [DispId(63)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(63)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// AutoShrinkFont Property
        /// </summary>
        [DispId(64)]
        bool AutoShrinkFont
        {
            // AutoShrinkFont takes slots 40 and 41. Any property added after Compressed would
            // continue at slot 44.
            [DispId(64)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(64)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Compressed Property
        /// </summary>
        [DispId(65)]
        bool Compressed
        {
            // Compressed is the last member, so its setter at slot 43 ends this interface's
            // vtable. New members can be appended after it without shifting existing slots.
            [DispId(65)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(65)]
            [param: In()]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
    }
}

#pragma warning restore 1591
