/*
 * Declares the COM interface through which .NET code calls the designer object; GRDesignerClass
 * implements it with members of the same names and DispIds. It has no InterfaceType attribute, so
 * it is treated as dual: early-bound calls use vtable slots in declaration order, and DispIds
 * serve late-bound callers. No member uses PreserveSig, so a failing HRESULT from any call
 * surfaces as an exception.
 */
namespace grdes6Lib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;

    /// <summary>
    /// TypeLibType 0x10c0 combines FDispatchable (0x1000), FNonExtensible (0x80) and FDual (0x40).
    /// Members must keep this order, because moving, adding or removing one shifts the vtable slots
    /// and sends every later call to the wrong native method.
    /// </summary>
    [ComImport, Guid("283CDC73-0D7C-4CD9-9FE1-75B7919EF89A"), TypeLibType((short) 0x10c0)]
    public interface IGRDesigner
    {
        /// <summary>
        /// Post and Reload take the first two slots after the IDispatch methods, with DispIds 0x33
        /// and 0x34.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x33)]
        void Post();
        [DispId(0x34), MethodImpl(MethodImplOptions.InternalCall)]
        void Reload();
        /// <summary>
        /// ControlType is an untyped int. CancelInsertControl and IsInsertControlEnabled in the
        /// next slots belong to the same insert-control group.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x35)]
        void PrepareInsertControl([In] int ControlType);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x36)]
        void CancelInsertControl();
        /// <summary>
        /// DoAction and IsActionEnabled both take a GRDesignerAction, the same type carried by the
        /// BeforeDoAction event.
        /// </summary>
        [DispId(0x37), MethodImpl(MethodImplOptions.InternalCall)]
        void DoAction([In, ComAliasName("grdes6Lib.GRDesignerAction")] GRDesignerAction Action);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x38)]
        bool IsActionEnabled([In, ComAliasName("grdes6Lib.GRDesignerAction")] GRDesignerAction Action);
        [DispId(0x39), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsInsertControlEnabled();
        /// <summary>
        /// Extends PrepareInsertControl with a DefaultValues string marshalled as a BSTR.
        /// </summary>
        [DispId(0x3a), MethodImpl(MethodImplOptions.InternalCall)]
        void PrepareInsertControl2([In] int ControlType, [In, MarshalAs(UnmanagedType.BStr)] string DefaultValues);
        [DispId(0x41), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateLanguage();
        [DispId(0x42), MethodImpl(MethodImplOptions.InternalCall)]
        void UpdateUI();
        /// <summary>
        /// The option group takes one GRDesignerOption per call: a bool read here and a bool write
        /// at 0x47. EnableAllOptions and DisableAllOptions take no argument.
        /// </summary>
        [DispId(70), MethodImpl(MethodImplOptions.InternalCall)]
        bool GetOptionValue([In, ComAliasName("grdes6Lib.GRDesignerOption")] GRDesignerOption Option);
        [DispId(0x47), MethodImpl(MethodImplOptions.InternalCall)]
        void SetOptionValue([In, ComAliasName("grdes6Lib.GRDesignerOption")] GRDesignerOption Option, [In] bool newVal);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x48)]
        void EnableAllOptions();
        [DispId(0x49), MethodImpl(MethodImplOptions.InternalCall)]
        void DisableAllOptions();
        /// <summary>
        /// Mirrors the option group for GRPropertyCategory, with its own get, set, enable-all and
        /// disable-all calls.
        /// </summary>
        [DispId(0x4a), MethodImpl(MethodImplOptions.InternalCall)]
        bool GetPublishedValue([In, ComAliasName("grdes6Lib.GRPropertyCategory")] GRPropertyCategory PropertyCategory);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4b)]
        void SetPublishedValue([In, ComAliasName("grdes6Lib.GRPropertyCategory")] GRPropertyCategory PropertyCategory, [In] bool newVal);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4c)]
        void EnableAllPublished();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4d)]
        void DisableAllPublished();
        /// <summary>
        /// ShowClassProperty addresses every property of a class by name; ShowOneProperty adds a
        /// PropertyName to address a single one.
        /// </summary>
        [DispId(0x4e), MethodImpl(MethodImplOptions.InternalCall)]
        void ShowClassProperty([In, MarshalAs(UnmanagedType.BStr)] string ClassName, [In] bool IsShow);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4f)]
        void ShowOneProperty([In, MarshalAs(UnmanagedType.BStr)] string ClassName, [In, MarshalAs(UnmanagedType.BStr)] string PropertyName, [In] bool IsShow);
        /// <summary>
        /// Font queries return the name as a BSTR, the size as a double and the styles as bools.
        /// Only name and size have setters in this interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(80)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetObjectFontName();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x51)]
        void SetObjectFontName([In, MarshalAs(UnmanagedType.BStr)] string FontName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x52)]
        double GetObjectFontPoint();
        [DispId(0x53), MethodImpl(MethodImplOptions.InternalCall)]
        void SetObjectFontPoint([In] double FontPoint);
        [DispId(0x54), MethodImpl(MethodImplOptions.InternalCall)]
        bool GetObjectFontBold();
        [DispId(0x5f), MethodImpl(MethodImplOptions.InternalCall)]
        bool GetObjectFontItalic();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60)]
        bool GetObjectFontUnderline();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x61)]
        bool GetObjectFontStrikethrough();
        /// <summary>
        /// DispIds mostly rise with declaration, but this one (0x58) follows 0x61. Slot position,
        /// not DispId, decides which native method an early-bound call reaches.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x58)]
        bool IsSetObjectFontEnabled();
        /// <summary>
        /// Both color setters take an OLE_COLOR as uint in 0x00BBGGRR form, e.g. green is
        /// 0x0000FF00.
        /// </summary>
        [DispId(90), MethodImpl(MethodImplOptions.InternalCall)]
        void SetObjectForeColor([In, ComAliasName("stdole.OLE_COLOR")] uint FontColor);
        [DispId(0x5b), MethodImpl(MethodImplOptions.InternalCall)]
        void SetObjectBackColor([In, ComAliasName("stdole.OLE_COLOR")] uint BackColor);
        [DispId(0x5c), MethodImpl(MethodImplOptions.InternalCall)]
        bool IsSetObjectForeColorEnabled();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x5d)]
        bool IsSetObjectBackColorEnabled();
        [DispId(0x65), MethodImpl(MethodImplOptions.InternalCall)]
        int GetObjectTextAlign();
        [DispId(0x69), MethodImpl(MethodImplOptions.InternalCall)]
        int GetObjectTextOrientation();
        /// <summary>
        /// GetObjectCount pairs with GetObjectName, which takes an int Index.
        /// </summary>
        [DispId(0x6a), MethodImpl(MethodImplOptions.InternalCall)]
        int GetObjectCount();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6b)]
        [return: ComAliasName("grdes6Lib.GRSelectionObjectType")]
        GRSelectionObjectType GetObjectType();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetObjectName([In] int Index);
        /// <summary>
        /// The last slot, DispId 200, passes a report object as an IDispatch pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(200)]
        void _Fire_SubReportRequestData([In, MarshalAs(UnmanagedType.IDispatch)] object pReport);
    }
}
